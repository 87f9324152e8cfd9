Option Explicit On
Imports CSS.Provision.Structure
Imports JalraTor.Shared.SharedStructure.Calendar.Date
Imports CSStructure.Constants
Imports System.ComponentModel


Namespace Excel.Statistic.DORLAZA


    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo
        Implements ICloneable, INotifyPropertyChanged

        ''' <summary>
        ''' Builds a new record and copies every member listed below onto it. Any member added to
        ''' this class, to another part of this partial class or to clsAgreementBillingInfo must be
        ''' added here too. Otherwise the copy keeps whatever value New gives it. The result is
        ''' typed As Object because of ICloneable, so callers must cast it back.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' A fresh instance has no PropertyChanged listeners from the original. Handlers
            ' attached to the source are not carried over. The copy starts with only what its
            ' constructor wires up.
            Dim myNew As New clsAgreementInfoWithAddInfos

            ' Agent1_IdKey_Type is a separate member from Agent1_IdKey, which is copied further
            ' down. Setting one here does not set the other, so a change to how the key is stored
            ' means checking both lines.
            myNew.Agent1_IdKey_Type = Agent1_IdKey_Type
            ' AgreementMode is copied as a plain value next to BillingMode further down. Nothing
            ' in this method checks that the two modes, or the per-mode rates copied later, agree
            ' with each other.
            myNew.AgreementMode = AgreementMode
            ' The three Art slots each pair a key with a value. When adding a fourth slot, copy
            ' both halves, or the copy would hold a key with whatever value New leaves behind.
            myNew.Art1_IdKey = Art1_IdKey
            myNew.Art1_Value = Art1_Value
            myNew.Art2_IdKey = Art2_IdKey
            myNew.Art2_Value = Art2_Value
            ' Art3_Idkey is spelled with a lower-case k, unlike the Art1 and Art2 keys.
            myNew.Art3_Idkey = Art3_Idkey
            myNew.Art3_Value = Art3_Value
            ' BillingMode is copied on its own. All six per-mode rates of every role are copied
            ' below whatever this value holds, so the copy can later switch mode and still find
            ' every rate.
            myNew.BillingMode = BillingMode
            ' CancelDate, CancelDeadlineDate and CancelDeadline are three independent members.
            ' None is derived from another in this method, so a copy keeps the exact trio the
            ' source held, even if they disagree.
            myNew.CancelDate = CancelDate
            myNew.CancelDeadlineDate = CancelDeadlineDate
            myNew.CancelDeadline = CancelDeadline
            ' EndDate is assigned directly, like StartDate below. AltStartDate, AltEndDate and
            ' Object_EndDate are separate members copied in their own places, so changing one date
            ' on the copy leaves the others as they were.
            myNew.EndDate = EndDate
            ' The copy keeps the same IdKey as the source. Any lookup, dictionary or save step
            ' keyed on IdKey will see both objects as the same agreement.
            myNew.IdKey = IdKey
            ' IsRepeated is copied as a flag only. Both the new-agreement and the repeat-agreement
            ' rates are still copied for every role, so the copy carries both rate sets whichever
            ' way this flag is set.
            myNew.IsRepeated = IsRepeated
            ' IsStorno, StornoDate and StornoInfo form one group. Copying them together keeps the
            ' copy's cancellation state the same as the source's. A new storno member belongs in
            ' this group.
            myNew.IsStorno = IsStorno
            myNew.StornoDate = StornoDate
            myNew.StornoInfo = StornoInfo
            ' Copied as stored, not re-evaluated. If the copy is edited afterwards, this flag may
            ' no longer match its values until something sets it again.
            myNew.IsValuesOkay = IsValuesOkay
            ' InfoText is copied as it stands. Nothing in this method rebuilds or extends the text
            ' from the other values.
            myNew.InfoText = InfoText
            ' Main_IdKey, Main_Nr and Main_Title are copied as separate members, with
            ' AgreementAdditionalName placed between them. The key is not used here to look up the
            ' number or the title again.
            myNew.Main_IdKey = Main_IdKey
            myNew.Main_Nr = Main_Nr
            myNew.AgreementAdditionalName = AgreementAdditionalName
            myNew.Main_Title = Main_Title
            ' Counties exist both at Main and at Object level, and each is copied on its own. The
            ' copy may hold two different values just as the source does.
            myNew.Main_Counties = Main_Counties
            myNew.Object_Counties = Object_Counties
            myNew.Object_OtherInfo3 = Object_OtherInfo3
            myNew.Object_EndDate = Object_EndDate
            ' PaymentType_PayType and PaymentType_SplitPayment belong together but sit a few lines
            ' apart. Keep both in mind when changing the payment type members.
            myNew.PaymentType_PayType = PaymentType_PayType
            ' The full and net position values are both stored and copied. Nothing in this method
            ' computes the net value from the full value or from Vat further down, so the two stay
            ' exactly as stored.
            myNew.PositionFullValue = PositionFullValue
            myNew.PositionNettoFullValue = PositionNettoFullValue
            ' RunTime is copied as stored, not worked out from StartDate and EndDate. A copy whose
            ' dates are edited later keeps the old RunTime until something else sets it.
            myNew.RunTime = RunTime
            myNew.PaymentType_SplitPayment = PaymentType_SplitPayment
            myNew.StartDate = StartDate
            ' Week values go through CloneOrNull, while the plain date members around them are
            ' assigned directly. Keep that distinction when adding more week fields.
            myNew.StartDateWK = StartDateWK.CloneOrNull
            ' In the agent blocks the record is set before its key, while the hierarchy blocks
            ' further down set the key first. If a setter ever derives one from the other, the
            ' assignment that runs later wins.
            myNew.Agent1 = Agent1
            ' VB ignores case in names, so Agent1_Idkey here and Agent1_IdKey elsewhere refer to
            ' the same member. The same applies to Art3_Idkey, OriginalAgent1_Idkey and
            ' SegmentPartner_Idkey.
            myNew.Agent1_Idkey = Agent1_Idkey
            ' Agent2 and Agent3 follow the same pattern as Agent1: the record is assigned as it
            ' is, then its key.
            myNew.Agent2 = Agent2
            myNew.Agent2_IdKey = Agent2_IdKey
            myNew.Agent3 = Agent3
            myNew.Agent3_IdKey = Agent3_IdKey
            ' The two upseller records are handled like the three agents, as a direct assignment
            ' followed by the key.
            myNew.Upseller1 = Upseller1
            myNew.Upseller1_IdKey = Upseller1_IdKey
            myNew.Upseller2 = Upseller2
            myNew.Upseller2_IdKey = Upseller2_IdKey
            ' The Original* agents and all team-leader and sales-manager records below go through
            ' Clone, while Agent1 to Agent3 and Upseller1 and Upseller2 above are assigned as they
            ' are. Keep this split in mind before changing either group: only the members passed
            ' through Clone get a value of their own. The ?. operator turns a null source into
            ' Nothing on the copy instead of throwing.
            myNew.OriginalAgent1 = OriginalAgent1?.Clone()
            ' Only the record goes through Clone. The matching key is a plain assignment, so the
            ' copy's key and its cloned record start out consistent only if they were consistent
            ' on the source.
            myNew.OriginalAgent1_Idkey = OriginalAgent1_Idkey
            myNew.OriginalAgent2 = OriginalAgent2?.Clone()

            myNew.OriginalAgent2_IdKey = OriginalAgent2_IdKey
            myNew.OriginalAgent3 = OriginalAgent3?.Clone()

            myNew.OriginalAgent3_IdKey = OriginalAgent3_IdKey
            myNew.OriginalUpseller1 = OriginalUpseller1?.Clone()

            myNew.OriginalUpseller1_IdKey = OriginalUpseller1_IdKey
            myNew.OriginalUpseller2 = OriginalUpseller2?.Clone()

            myNew.OriginalUpseller2_IdKey = OriginalUpseller2_IdKey
            ' IsMultiAgent is copied as a stored flag. It is not recomputed here from which of
            ' Agent1 to Agent3 are set.
            myNew.IsMultiAgent = IsMultiAgent
            ' Branche_IdKey and Branche_Title are copied as a pair. The title is not looked up
            ' again from the key.
            myNew.Branche_IdKey = Branche_IdKey
            myNew.Branche_Title = Branche_Title
            ' InsertDate is a plain assignment, while its week form InsertDateWK two lines down
            ' goes through CloneOrNull, the same split as StartDate and StartDateWK.
            myNew.InsertDate = InsertDate
            ' MainType and CurrentLicense are copied as they stand. Nothing here derives either
            ' one from the main record's key.
            myNew.MainType = MainType
            myNew.CurrentLicense = CurrentLicense
            myNew.InsertDateWK = InsertDateWK.CloneOrNull
            ' The commission cancellation flag, date and note are copied as one set. A copy
            ' therefore shows the same cancellation, with the same note, as its source.
            myNew.IsCommissionCancellation = IsCommissionCancellation
            myNew.CommissionCancellation_Date = CommissionCancellation_Date
            myNew.CommissionCancellation_Note = CommissionCancellation_Note
            ' The commission stop flag, date and note form a second set, laid out like the
            ' cancellation set above. Add any new stop member next to these three.
            myNew.IsCommissionStop = IsCommissionStop

            myNew.CommissionStop_Date = CommissionStop_Date
            myNew.CommissionStop_Note = CommissionStop_Note
            myNew.MBA = MBA
            myNew.Nr = Nr
            ' IsUpselling is copied as a stored flag. It is not derived from whether Upseller1 or
            ' Upseller2 are set.
            myNew.IsUpselling = IsUpselling

            ' The alternative start and end dates have no week form in this method. Only StartDate
            ' and InsertDate have a WK member passed through CloneOrNull.
            myNew.AltStartDate = AltStartDate
            myNew.AltEndDate = AltEndDate

            ' The object block copies key, payout, title and number. Object_Counties,
            ' Object_OtherInfo3 and Object_EndDate were copied earlier, so all object members are
            ' spread over two places in this method.
            myNew.Object_IdKey = Object_IdKey
            myNew.Object_Payout = Object_Payout
            myNew.Object_Title = Object_Title
            myNew.Object_Nr = Object_Nr

            ' Segment and segment partner each keep a key and a title. DidSegmentChanged further
            ' down is copied as it stands, so a copy of a record whose segment was changed reports
            ' the same change.
            myNew.Segment_IdKey = Segment_IdKey
            myNew.Segment_Title = Segment_Title
            myNew.SegmentPartner_Idkey = SegmentPartner_Idkey
            myNew.SegmentPartner_Title = SegmentPartner_Title
            ' Agent1 and Agent3 each have an advance base, a repeat advance base and a maximum
            ' month count. These are copied in three groups of two rather than one block per
            ' agent, so a new advance member needs a line for each agent.
            myNew.Agent1_Advance_Base = Agent1_Advance_Base
            myNew.Agent3_Advance_Base = Agent3_Advance_Base
            myNew.Agent1_AdvanceRepeat_Base = Agent1_AdvanceRepeat_Base
            myNew.Agent3_AdvanceRepeat_Base = Agent3_AdvanceRepeat_Base

            ' The maximum month counts are copied as stored. No limit or range is checked here, so
            ' a copy accepts whatever the source held.
            myNew.Agent1_AdvanceMaxMonth = Agent1_AdvanceMaxMonth

            myNew.Agent3_AdvanceMaxMonth = Agent3_AdvanceMaxMonth


            ' Lower limits, like the rates after them, are copied one by one for each role and
            ' number. A new role or number needs its own lines in every group here.
            myNew.Agent1_Prov_ProductionFlatRateArticle_LowerLimit = Agent1_Prov_ProductionFlatRateArticle_LowerLimit
            ' The lower limit exists for all three agents, unlike the advance values above, which
            ' are copied only for Agent1 and Agent3.
            myNew.Agent2_Prov_ProductionFlatRateArticle_LowerLimit = Agent2_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Agent3_Prov_ProductionFlatRateArticle_LowerLimit = Agent3_Prov_ProductionFlatRateArticle_LowerLimit


            ' New-agreement and repeat-agreement rates are copied for every agent. Together with
            ' the six billing-mode rates below this makes 3 × 2 + 3 × 6 = 24 lines in this group.
            myNew.Agent1_Prov_NewAgreement = Agent1_Prov_NewAgreement
            myNew.Agent2_Prov_NewAgreement = Agent2_Prov_NewAgreement
            myNew.Agent3_Prov_NewAgreement = Agent3_Prov_NewAgreement
            myNew.Agent1_Prov_RepeatAgreement = Agent1_Prov_RepeatAgreement
            myNew.Agent2_Prov_RepeatAgreement = Agent2_Prov_RepeatAgreement
            myNew.Agent3_Prov_RepeatAgreement = Agent3_Prov_RepeatAgreement
            ' Each agent has one rate per billing mode: Month, Year, HalfYear, Quarter, Singel and
            ' SingelSplit. Six modes for three agents give the eighteen lines that follow, grouped
            ' by mode rather than by agent.
            myNew.Agent1_Prov_BillingMode_Month = Agent1_Prov_BillingMode_Month
            myNew.Agent2_Prov_BillingMode_Month = Agent2_Prov_BillingMode_Month
            myNew.Agent3_Prov_BillingMode_Month = Agent3_Prov_BillingMode_Month
            myNew.Agent1_Prov_BillingMode_Year = Agent1_Prov_BillingMode_Year
            myNew.Agent2_Prov_BillingMode_Year = Agent2_Prov_BillingMode_Year
            myNew.Agent3_Prov_BillingMode_Year = Agent3_Prov_BillingMode_Year
            myNew.Agent1_Prov_BillingMode_HalfYear = Agent1_Prov_BillingMode_HalfYear
            myNew.Agent2_Prov_BillingMode_HalfYear = Agent2_Prov_BillingMode_HalfYear
            myNew.Agent3_Prov_BillingMode_HalfYear = Agent3_Prov_BillingMode_HalfYear
            myNew.Agent1_Prov_BillingMode_Quarter = Agent1_Prov_BillingMode_Quarter
            myNew.Agent2_Prov_BillingMode_Quarter = Agent2_Prov_BillingMode_Quarter
            myNew.Agent3_Prov_BillingMode_Quarter = Agent3_Prov_BillingMode_Quarter
            ' Singel and SingelSplit must keep this exact spelling. VB ignores case in names but
            ' not spelling, so a corrected spelling would name a different member and fail to
            ' compile unless the declaration changes too.
            myNew.Agent1_Prov_BillingMode_Singel = Agent1_Prov_BillingMode_Singel
            myNew.Agent2_Prov_BillingMode_Singel = Agent2_Prov_BillingMode_Singel
            myNew.Agent3_Prov_BillingMode_Singel = Agent3_Prov_BillingMode_Singel
            myNew.Agent1_Prov_BillingMode_SingelSplit = Agent1_Prov_BillingMode_SingelSplit
            myNew.Agent2_Prov_BillingMode_SingelSplit = Agent2_Prov_BillingMode_SingelSplit
            myNew.Agent3_Prov_BillingMode_SingelSplit = Agent3_Prov_BillingMode_SingelSplit

            ' ToShedule is spelled this way for all three agents and in every hierarchy block
            ' below. Keep the spelling when adding lines.
            myNew.Agent1_Prov_ToShedule = Agent1_Prov_ToShedule
            myNew.Agent2_Prov_ToShedule = Agent2_Prov_ToShedule
            myNew.Agent3_Prov_ToShedule = Agent3_Prov_ToShedule

            ' FocusBoni_Mvp is a single value for the whole record, while the focus bonus rates
            ' that follow exist per agent and team leader.
            myNew.FocusBoni_Mvp = FocusBoni_Mvp
            ' Agent1 and Agent3 each have a focus bonus rate for themselves and one for each of
            ' their two team leaders. Three values per agent give six lines here. The upsellers'
            ' focus bonus rates are copied later in their own lists.
            myNew.Agent1_Prov_FocusBoni = Agent1_Prov_FocusBoni
            myNew.Agent1_TeamLeader1_Prov_FocusBoni = Agent1_TeamLeader1_Prov_FocusBoni
            myNew.Agent1_TeamLeader2_Prov_FocusBoni = Agent1_TeamLeader2_Prov_FocusBoni
            myNew.Agent3_Prov_FocusBoni = Agent3_Prov_FocusBoni
            myNew.Agent3_TeamLeader1_Prov_FocusBoni = Agent3_TeamLeader1_Prov_FocusBoni
            myNew.Agent3_TeamLeader2_Prov_FocusBoni = Agent3_TeamLeader2_Prov_FocusBoni

            ' The follow-up payment list is passed through CloneListOrNull rather than assigned.
            ' This matters because the copy's list is meant to be changed without touching the
            ' source's list. A direct assignment here would leave both records holding the same
            ' list.
            myNew.ListAppendAgreementMovements = ListAppendAgreementMovements.CloneListOrNull

            ' Vat is copied as stored. Nothing here recomputes net or full values from it, so a
            ' copy whose Vat is changed afterwards keeps the old position values.
            myNew.Vat = Vat

            ' The incoming single and repeat positions each carry their own date. The value and
            ' its date are copied side by side so they stay paired on the copy.
            myNew.Incoming_SingelPosition_Date = Incoming_SingelPosition_Date
            myNew.Incoming_SingelPosition = Incoming_SingelPosition
            myNew.Incoming_RepeatPosition_Date = Incoming_RepeatPosition_Date
            myNew.Incoming_RepeatPosition = Incoming_RepeatPosition

            ' CountValue is copied as it stands. Nothing in this method recomputes it.
            myNew.CountValue = CountValue
            ' Flat-rate and production article rates are paired per agent, while the matching
            ' lower limits were copied in their own group above. A new article rate may need its
            ' lower limit added there as well.
            myNew.Agent1_Prov_FlatRateArticle = Agent1_Prov_FlatRateArticle
            myNew.Agent1_Prov_ProductionArticle = Agent1_Prov_ProductionArticle
            myNew.Agent2_Prov_FlatRateArticle = Agent2_Prov_FlatRateArticle
            myNew.Agent2_Prov_ProductionArticle = Agent2_Prov_ProductionArticle
            myNew.Agent3_Prov_FlatRateArticle = Agent3_Prov_FlatRateArticle
            myNew.Agent3_Prov_ProductionArticle = Agent3_Prov_ProductionArticle

            ' Stored results are copied as they are. Nothing in this method recomputes them from
            ' the rates and values being copied.
            myNew.Calculated_StornoReserve_ScalAdvance = Calculated_StornoReserve_ScalAdvance
            myNew.Calculated_StornoReserve_ScalPerc = Calculated_StornoReserve_ScalPerc

            ' IsProviStornoManuallyDone is copied too, so a copy of a record whose storno was
            ' handled by hand carries the same mark.
            myNew.IsProviStornoManuallyDone = IsProviStornoManuallyDone

            ' BillingStateClarified is copied as a stored flag. A copy starts with the same
            ' clarification state as its source.
            myNew.BillingStateClarified = BillingStateClarified

            ' Save and state flags are copied as they stand. A copy of a record marked for saving,
            ' or marked as changed, carries the same marks. Code that acts on these flags will
            ' treat the copy like the original.
            myNew.DoSave_ListAppendAgreementMovements = DoSave_ListAppendAgreementMovements

            ' DidSegmentChanged is copied like the save flag above.
            myNew.DidSegmentChanged = DidSegmentChanged

            ' These two are set through their underscore names, while ProvisionReduction_Type just
            ' below goes through its plain name. If the plain-named members gain setter logic, it
            ' will not run for these two values on the copy.
            myNew._ProvisionReduction_Note = _ProvisionReduction_Note
            myNew.ProvisionReduction_Type = ProvisionReduction_Type
            myNew._ProvisionReduction_Value = _ProvisionReduction_Value

            ' In every hierarchy block the key comes first and the record second. The Agent and
            ' Upseller assignments further up use the reverse order.
            myNew.TeamLeader1_IdKey = TeamLeader1_IdKey
            ' Each team-leader and sales-manager block copies the key, the record through Clone,
            ' the advance values, the agreement and article rates, the lower limit, one rate per
            ' billing mode and the schedule value. The Agent3 and Upseller hierarchy blocks below
            ' follow the same layout. A member added to one block usually needs adding to its
            ' siblings.
            myNew.TeamLeader1 = TeamLeader1?.Clone()
            myNew.TeamLeader1_Advance_Base = TeamLeader1_Advance_Base
            myNew.TeamLeader1_AdvanceMaxMonth = TeamLeader1_AdvanceMaxMonth
            myNew.TeamLeader1_Prov_NewAgreement = TeamLeader1_Prov_NewAgreement
            myNew.TeamLeader1_Prov_RepeatAgreement = TeamLeader1_Prov_RepeatAgreement
            myNew.TeamLeader1_Prov_ProductionArticle = TeamLeader1_Prov_ProductionArticle
            myNew.TeamLeader1_Prov_FlatRateArticle = TeamLeader1_Prov_FlatRateArticle
            myNew.TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit =
                TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.TeamLeader1_Prov_BillingMode_Month = TeamLeader1_Prov_BillingMode_Month
            myNew.TeamLeader1_Prov_BillingMode_Year = TeamLeader1_Prov_BillingMode_Year
            myNew.TeamLeader1_Prov_BillingMode_HalfYear = TeamLeader1_Prov_BillingMode_HalfYear
            myNew.TeamLeader1_Prov_BillingMode_Quarter = TeamLeader1_Prov_BillingMode_Quarter
            myNew.TeamLeader1_Prov_BillingMode_Singel = TeamLeader1_Prov_BillingMode_Singel
            myNew.TeamLeader1_Prov_BillingMode_SingelSplit = TeamLeader1_Prov_BillingMode_SingelSplit
            ' Teamleader1_Prov_ToShedule differs only in case from a TeamLeader1 spelling. VB
            ' resolves it to the same declared member. All the Teamleader spellings below work the
            ' same way.
            myNew.Teamleader1_Prov_ToShedule = Teamleader1_Prov_ToShedule

            ' TeamLeader2 repeats the TeamLeader1 layout line for line, sixteen assignments in
            ' all: key, record, two advance values, four agreement and article rates, the lower
            ' limit, six billing-mode rates and the schedule value.
            myNew.TeamLeader2_IdKey = TeamLeader2_IdKey
            myNew.TeamLeader2 = TeamLeader2?.Clone()
            myNew.TeamLeader2_Advance_Base = TeamLeader2_Advance_Base
            myNew.TeamLeader2_AdvanceMaxMonth = TeamLeader2_AdvanceMaxMonth
            myNew.TeamLeader2_Prov_NewAgreement = TeamLeader2_Prov_NewAgreement
            myNew.TeamLeader2_Prov_RepeatAgreement = TeamLeader2_Prov_RepeatAgreement
            myNew.TeamLeader2_Prov_ProductionArticle = TeamLeader2_Prov_ProductionArticle
            myNew.TeamLeader2_Prov_FlatRateArticle = TeamLeader2_Prov_FlatRateArticle
            myNew.TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit =
                TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.TeamLeader2_Prov_BillingMode_Month = TeamLeader2_Prov_BillingMode_Month
            myNew.TeamLeader2_Prov_BillingMode_Year = TeamLeader2_Prov_BillingMode_Year
            myNew.TeamLeader2_Prov_BillingMode_HalfYear = TeamLeader2_Prov_BillingMode_HalfYear
            myNew.TeamLeader2_Prov_BillingMode_Quarter = TeamLeader2_Prov_BillingMode_Quarter
            myNew.TeamLeader2_Prov_BillingMode_Singel = TeamLeader2_Prov_BillingMode_Singel
            myNew.TeamLeader2_Prov_BillingMode_SingelSplit = TeamLeader2_Prov_BillingMode_SingelSplit
            myNew.Teamleader2_Prov_ToShedule = Teamleader2_Prov_ToShedule

            ' Each role has one sales-manager block next to its two team-leader blocks. Four
            ' prefixes (none, Agent3, Upseller1, Upseller2) times three blocks give twelve blocks
            ' of sixteen lines, 192 assignments in all.
            myNew.SalesManager1_IdKey = SalesManager1_IdKey
            myNew.SalesManager1 = SalesManager1?.Clone()
            myNew.SalesManager1_Advance_Base = SalesManager1_Advance_Base
            myNew.SalesManager1_AdvanceMaxMonth = SalesManager1_AdvanceMaxMonth
            myNew.SalesManager1_Prov_NewAgreement = SalesManager1_Prov_NewAgreement
            myNew.SalesManager1_Prov_RepeatAgreement = SalesManager1_Prov_RepeatAgreement
            myNew.SalesManager1_Prov_ProductionArticle = SalesManager1_Prov_ProductionArticle
            myNew.SalesManager1_Prov_FlatRateArticle = SalesManager1_Prov_FlatRateArticle
            myNew.SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit =
                SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.SalesManager1_Prov_BillingMode_Month = SalesManager1_Prov_BillingMode_Month
            myNew.SalesManager1_Prov_BillingMode_Year = SalesManager1_Prov_BillingMode_Year
            myNew.SalesManager1_Prov_BillingMode_HalfYear = SalesManager1_Prov_BillingMode_HalfYear
            myNew.SalesManager1_Prov_BillingMode_Quarter = SalesManager1_Prov_BillingMode_Quarter
            myNew.SalesManager1_Prov_BillingMode_Singel = SalesManager1_Prov_BillingMode_Singel
            myNew.SalesManager1_Prov_BillingMode_SingelSplit = SalesManager1_Prov_BillingMode_SingelSplit
            myNew.SalesManager1_Prov_ToShedule = SalesManager1_Prov_ToShedule

            ' The TeamLeader1, TeamLeader2 and SalesManager1 blocks above carry no role prefix.
            ' From here on each block is prefixed with Agent3, Upseller1 or Upseller2, and no
            ' Agent2 blocks appear in this method.
            myNew.Agent3_TeamLeader1_IdKey = Agent3_TeamLeader1_IdKey
            myNew.Agent3_TeamLeader1 = Agent3_TeamLeader1?.Clone()
            myNew.Agent3_TeamLeader1_Advance_Base = Agent3_TeamLeader1_Advance_Base
            myNew.Agent3_TeamLeader1_AdvanceMaxMonth = Agent3_TeamLeader1_AdvanceMaxMonth
            myNew.Agent3_TeamLeader1_Prov_NewAgreement = Agent3_TeamLeader1_Prov_NewAgreement
            myNew.Agent3_TeamLeader1_Prov_RepeatAgreement = Agent3_TeamLeader1_Prov_RepeatAgreement
            myNew.Agent3_TeamLeader1_Prov_ProductionArticle = Agent3_TeamLeader1_Prov_ProductionArticle
            myNew.Agent3_TeamLeader1_Prov_FlatRateArticle = Agent3_TeamLeader1_Prov_FlatRateArticle
            myNew.Agent3_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit =
                Agent3_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Agent3_TeamLeader1_Prov_BillingMode_Month = Agent3_TeamLeader1_Prov_BillingMode_Month
            myNew.Agent3_TeamLeader1_Prov_BillingMode_Year = Agent3_TeamLeader1_Prov_BillingMode_Year
            myNew.Agent3_TeamLeader1_Prov_BillingMode_HalfYear = Agent3_TeamLeader1_Prov_BillingMode_HalfYear
            myNew.Agent3_TeamLeader1_Prov_BillingMode_Quarter = Agent3_TeamLeader1_Prov_BillingMode_Quarter
            myNew.Agent3_TeamLeader1_Prov_BillingMode_Singel = Agent3_TeamLeader1_Prov_BillingMode_Singel
            myNew.Agent3_TeamLeader1_Prov_BillingMode_SingelSplit = Agent3_TeamLeader1_Prov_BillingMode_SingelSplit
            myNew.Agent3_Teamleader1_Prov_ToShedule = Agent3_Teamleader1_Prov_ToShedule

            ' The Agent3 TeamLeader2 block follows the same sixteen-line layout as its TeamLeader1
            ' sibling just above.
            myNew.Agent3_TeamLeader2_IdKey = Agent3_TeamLeader2_IdKey
            ' VB allows leaving out the empty parentheses, so ?.Clone here behaves exactly like
            ' ?.Clone() in the other blocks.
            myNew.Agent3_TeamLeader2 = Agent3_TeamLeader2?.Clone
            myNew.Agent3_TeamLeader2_Advance_Base = Agent3_TeamLeader2_Advance_Base
            myNew.Agent3_TeamLeader2_AdvanceMaxMonth = Agent3_TeamLeader2_AdvanceMaxMonth
            myNew.Agent3_TeamLeader2_Prov_NewAgreement = Agent3_TeamLeader2_Prov_NewAgreement
            myNew.Agent3_TeamLeader2_Prov_RepeatAgreement = Agent3_TeamLeader2_Prov_RepeatAgreement
            myNew.Agent3_TeamLeader2_Prov_ProductionArticle = Agent3_TeamLeader2_Prov_ProductionArticle
            myNew.Agent3_TeamLeader2_Prov_FlatRateArticle = Agent3_TeamLeader2_Prov_FlatRateArticle
            myNew.Agent3_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit =
                Agent3_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Agent3_TeamLeader2_Prov_BillingMode_Month = Agent3_TeamLeader2_Prov_BillingMode_Month
            myNew.Agent3_TeamLeader2_Prov_BillingMode_Year = Agent3_TeamLeader2_Prov_BillingMode_Year
            myNew.Agent3_TeamLeader2_Prov_BillingMode_HalfYear = Agent3_TeamLeader2_Prov_BillingMode_HalfYear
            myNew.Agent3_TeamLeader2_Prov_BillingMode_Quarter = Agent3_TeamLeader2_Prov_BillingMode_Quarter
            myNew.Agent3_TeamLeader2_Prov_BillingMode_Singel = Agent3_TeamLeader2_Prov_BillingMode_Singel
            myNew.Agent3_TeamLeader2_Prov_BillingMode_SingelSplit = Agent3_TeamLeader2_Prov_BillingMode_SingelSplit
            myNew.Agent3_Teamleader2_Prov_ToShedule = Agent3_Teamleader2_Prov_ToShedule

            ' Agent3's sales-manager block closes the Agent3 hierarchy. Its record uses the
            ' parenthesis-free ?.Clone form, which behaves the same as the other blocks.
            myNew.Agent3_SalesManager1_IdKey = Agent3_SalesManager1_IdKey
            myNew.Agent3_SalesManager1 = Agent3_SalesManager1?.Clone
            myNew.Agent3_SalesManager1_Advance_Base = Agent3_SalesManager1_Advance_Base
            myNew.Agent3_SalesManager1_AdvanceMaxMonth = Agent3_SalesManager1_AdvanceMaxMonth
            myNew.Agent3_SalesManager1_Prov_NewAgreement = Agent3_SalesManager1_Prov_NewAgreement
            myNew.Agent3_SalesManager1_Prov_RepeatAgreement = Agent3_SalesManager1_Prov_RepeatAgreement
            myNew.Agent3_SalesManager1_Prov_ProductionArticle = Agent3_SalesManager1_Prov_ProductionArticle
            myNew.Agent3_SalesManager1_Prov_FlatRateArticle = Agent3_SalesManager1_Prov_FlatRateArticle
            myNew.Agent3_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit =
                Agent3_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Agent3_SalesManager1_Prov_BillingMode_Month = Agent3_SalesManager1_Prov_BillingMode_Month
            myNew.Agent3_SalesManager1_Prov_BillingMode_Year = Agent3_SalesManager1_Prov_BillingMode_Year
            myNew.Agent3_SalesManager1_Prov_BillingMode_HalfYear = Agent3_SalesManager1_Prov_BillingMode_HalfYear
            myNew.Agent3_SalesManager1_Prov_BillingMode_Quarter = Agent3_SalesManager1_Prov_BillingMode_Quarter
            myNew.Agent3_SalesManager1_Prov_BillingMode_Singel = Agent3_SalesManager1_Prov_BillingMode_Singel
            myNew.Agent3_SalesManager1_Prov_BillingMode_SingelSplit = Agent3_SalesManager1_Prov_BillingMode_SingelSplit
            myNew.Agent3_SalesManager1_Prov_ToShedule = Agent3_SalesManager1_Prov_ToShedule

            ' The Upseller1 hierarchy starts here with three blocks of the same layout as the
            ' Agent3 ones, prefixed with Upseller1.
            myNew.Upseller1_TeamLeader1_IdKey = Upseller1_TeamLeader1_IdKey
            myNew.Upseller1_TeamLeader1 = Upseller1_TeamLeader1?.Clone()
            myNew.Upseller1_TeamLeader1_Advance_Base = Upseller1_TeamLeader1_Advance_Base
            myNew.Upseller1_TeamLeader1_AdvanceMaxMonth = Upseller1_TeamLeader1_AdvanceMaxMonth
            myNew.Upseller1_TeamLeader1_Prov_NewAgreement = Upseller1_TeamLeader1_Prov_NewAgreement
            myNew.Upseller1_TeamLeader1_Prov_RepeatAgreement = Upseller1_TeamLeader1_Prov_RepeatAgreement
            myNew.Upseller1_TeamLeader1_Prov_ProductionArticle = Upseller1_TeamLeader1_Prov_ProductionArticle
            myNew.Upseller1_TeamLeader1_Prov_FlatRateArticle = Upseller1_TeamLeader1_Prov_FlatRateArticle
            myNew.Upseller1_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit =
                Upseller1_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Upseller1_TeamLeader1_Prov_BillingMode_Month = Upseller1_TeamLeader1_Prov_BillingMode_Month
            myNew.Upseller1_TeamLeader1_Prov_BillingMode_Year = Upseller1_TeamLeader1_Prov_BillingMode_Year
            myNew.Upseller1_TeamLeader1_Prov_BillingMode_HalfYear = Upseller1_TeamLeader1_Prov_BillingMode_HalfYear
            myNew.Upseller1_TeamLeader1_Prov_BillingMode_Quarter = Upseller1_TeamLeader1_Prov_BillingMode_Quarter
            myNew.Upseller1_TeamLeader1_Prov_BillingMode_Singel = Upseller1_TeamLeader1_Prov_BillingMode_Singel
            myNew.Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit =
                Upseller1_TeamLeader1_Prov_BillingMode_SingelSplit
            myNew.Upseller1_Teamleader1_Prov_ToShedule = Upseller1_Teamleader1_Prov_ToShedule

            ' The second Upseller1 team-leader block mirrors the first one directly above it.
            myNew.Upseller1_TeamLeader2_IdKey = Upseller1_TeamLeader2_IdKey
            myNew.Upseller1_TeamLeader2 = Upseller1_TeamLeader2?.Clone()
            myNew.Upseller1_TeamLeader2_Advance_Base = Upseller1_TeamLeader2_Advance_Base
            myNew.Upseller1_TeamLeader2_AdvanceMaxMonth = Upseller1_TeamLeader2_AdvanceMaxMonth
            myNew.Upseller1_TeamLeader2_Prov_NewAgreement = Upseller1_TeamLeader2_Prov_NewAgreement
            myNew.Upseller1_TeamLeader2_Prov_RepeatAgreement = Upseller1_TeamLeader2_Prov_RepeatAgreement
            myNew.Upseller1_TeamLeader2_Prov_ProductionArticle = Upseller1_TeamLeader2_Prov_ProductionArticle
            myNew.Upseller1_TeamLeader2_Prov_FlatRateArticle = Upseller1_TeamLeader2_Prov_FlatRateArticle
            myNew.Upseller1_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit =
                Upseller1_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Upseller1_TeamLeader2_Prov_BillingMode_Month = Upseller1_TeamLeader2_Prov_BillingMode_Month
            myNew.Upseller1_TeamLeader2_Prov_BillingMode_Year = Upseller1_TeamLeader2_Prov_BillingMode_Year
            myNew.Upseller1_TeamLeader2_Prov_BillingMode_HalfYear = Upseller1_TeamLeader2_Prov_BillingMode_HalfYear
            myNew.Upseller1_TeamLeader2_Prov_BillingMode_Quarter = Upseller1_TeamLeader2_Prov_BillingMode_Quarter
            myNew.Upseller1_TeamLeader2_Prov_BillingMode_Singel = Upseller1_TeamLeader2_Prov_BillingMode_Singel
            myNew.Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit =
                Upseller1_TeamLeader2_Prov_BillingMode_SingelSplit
            myNew.Upseller1_Teamleader2_Prov_ToShedule = Upseller1_Teamleader2_Prov_ToShedule

            ' The Upseller1 sales-manager block is the last hierarchy block for Upseller1. Its own
            ' rates follow right after it.
            myNew.Upseller1_SalesManager1_IdKey = Upseller1_SalesManager1_IdKey
            myNew.Upseller1_SalesManager1 = Upseller1_SalesManager1?.Clone()
            myNew.Upseller1_SalesManager1_Advance_Base = Upseller1_SalesManager1_Advance_Base
            myNew.Upseller1_SalesManager1_AdvanceMaxMonth = Upseller1_SalesManager1_AdvanceMaxMonth
            myNew.Upseller1_SalesManager1_Prov_NewAgreement = Upseller1_SalesManager1_Prov_NewAgreement
            myNew.Upseller1_SalesManager1_Prov_RepeatAgreement = Upseller1_SalesManager1_Prov_RepeatAgreement
            myNew.Upseller1_SalesManager1_Prov_ProductionArticle = Upseller1_SalesManager1_Prov_ProductionArticle
            myNew.Upseller1_SalesManager1_Prov_FlatRateArticle = Upseller1_SalesManager1_Prov_FlatRateArticle
            myNew.Upseller1_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit =
                Upseller1_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Upseller1_SalesManager1_Prov_BillingMode_Month = Upseller1_SalesManager1_Prov_BillingMode_Month
            myNew.Upseller1_SalesManager1_Prov_BillingMode_Year = Upseller1_SalesManager1_Prov_BillingMode_Year
            myNew.Upseller1_SalesManager1_Prov_BillingMode_HalfYear = Upseller1_SalesManager1_Prov_BillingMode_HalfYear
            myNew.Upseller1_SalesManager1_Prov_BillingMode_Quarter = Upseller1_SalesManager1_Prov_BillingMode_Quarter
            myNew.Upseller1_SalesManager1_Prov_BillingMode_Singel = Upseller1_SalesManager1_Prov_BillingMode_Singel
            myNew.Upseller1_SalesManager1_Prov_BillingMode_SingelSplit =
                Upseller1_SalesManager1_Prov_BillingMode_SingelSplit
            myNew.Upseller1_SalesManager1_Prov_ToShedule = Upseller1_SalesManager1_Prov_ToShedule

            ' Upseller1's own rates are listed after its hierarchy blocks and in reverse
            ' billing-mode order. The order has no effect on the result unless a setter reads
            ' another member. Upseller2 below mirrors this list.
            myNew.Upseller1_Prov_FlatRateArticle = Upseller1_Prov_FlatRateArticle
            myNew.Upseller1_Prov_ProductionArticle = Upseller1_Prov_ProductionArticle
            ' Upseller1 keeps a focus bonus rate for itself and for each of its two team leaders,
            ' matching the three per agent copied earlier for Agent1 and Agent3.
            myNew.Upseller1_Prov_FocusBoni = Upseller1_Prov_FocusBoni
            myNew.Upseller1_TeamLeader1_Prov_FocusBoni = Upseller1_TeamLeader1_Prov_FocusBoni
            myNew.Upseller1_TeamLeader2_Prov_FocusBoni = Upseller1_TeamLeader2_Prov_FocusBoni
            myNew.Upseller1_Prov_ToShedule = Upseller1_Prov_ToShedule
            myNew.Upseller1_Prov_BillingMode_SingelSplit = Upseller1_Prov_BillingMode_SingelSplit
            myNew.Upseller1_Prov_BillingMode_Singel = Upseller1_Prov_BillingMode_Singel
            myNew.Upseller1_Prov_BillingMode_Quarter = Upseller1_Prov_BillingMode_Quarter
            myNew.Upseller1_Prov_BillingMode_HalfYear = Upseller1_Prov_BillingMode_HalfYear
            myNew.Upseller1_Prov_BillingMode_Year = Upseller1_Prov_BillingMode_Year
            myNew.Upseller1_Prov_BillingMode_Month = Upseller1_Prov_BillingMode_Month
            myNew.Upseller1_Prov_RepeatAgreement = Upseller1_Prov_RepeatAgreement
            myNew.Upseller1_Prov_NewAgreement = Upseller1_Prov_NewAgreement
            ' The Upseller1 lower limit sits between its agreement rates and its advance bases. It
            ' is not in the earlier lower-limit group that holds the three agents.
            myNew.Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = Upseller1_Prov_ProductionFlatRateArticle_LowerLimit
            ' The two Upseller1 advance bases end its seventeen-line list. No maximum month count
            ' for Upseller1 is copied in this list.
            myNew.Upseller1_AdvanceRepeat_Base = Upseller1_AdvanceRepeat_Base
            myNew.Upseller1_Advance_Base = Upseller1_Advance_Base
            ' The Upseller2 hierarchy begins directly after the Upseller1 list. It has the same
            ' three blocks of sixteen lines as Upseller1's.
            myNew.Upseller2_TeamLeader1_IdKey = Upseller2_TeamLeader1_IdKey
            myNew.Upseller2_TeamLeader1 = Upseller2_TeamLeader1?.Clone()
            myNew.Upseller2_TeamLeader1_Advance_Base = Upseller2_TeamLeader1_Advance_Base
            myNew.Upseller2_TeamLeader1_AdvanceMaxMonth = Upseller2_TeamLeader1_AdvanceMaxMonth
            myNew.Upseller2_TeamLeader1_Prov_NewAgreement = Upseller2_TeamLeader1_Prov_NewAgreement
            myNew.Upseller2_TeamLeader1_Prov_RepeatAgreement = Upseller2_TeamLeader1_Prov_RepeatAgreement
            myNew.Upseller2_TeamLeader1_Prov_ProductionArticle = Upseller2_TeamLeader1_Prov_ProductionArticle
            myNew.Upseller2_TeamLeader1_Prov_FlatRateArticle = Upseller2_TeamLeader1_Prov_FlatRateArticle
            myNew.Upseller2_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit =
                Upseller2_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Upseller2_TeamLeader1_Prov_BillingMode_Month = Upseller2_TeamLeader1_Prov_BillingMode_Month
            myNew.Upseller2_TeamLeader1_Prov_BillingMode_Year = Upseller2_TeamLeader1_Prov_BillingMode_Year
            myNew.Upseller2_TeamLeader1_Prov_BillingMode_HalfYear = Upseller2_TeamLeader1_Prov_BillingMode_HalfYear
            myNew.Upseller2_TeamLeader1_Prov_BillingMode_Quarter = Upseller2_TeamLeader1_Prov_BillingMode_Quarter
            myNew.Upseller2_TeamLeader1_Prov_BillingMode_Singel = Upseller2_TeamLeader1_Prov_BillingMode_Singel
            myNew.Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit =
                Upseller2_TeamLeader1_Prov_BillingMode_SingelSplit
            myNew.Upseller2_Teamleader1_Prov_ToShedule = Upseller2_Teamleader1_Prov_ToShedule

            ' The second Upseller2 team-leader block mirrors the first one directly above it.
            myNew.Upseller2_TeamLeader2_IdKey = Upseller2_TeamLeader2_IdKey
            myNew.Upseller2_TeamLeader2 = Upseller2_TeamLeader2?.Clone()
            myNew.Upseller2_TeamLeader2_Advance_Base = Upseller2_TeamLeader2_Advance_Base
            myNew.Upseller2_TeamLeader2_AdvanceMaxMonth = Upseller2_TeamLeader2_AdvanceMaxMonth
            myNew.Upseller2_TeamLeader2_Prov_NewAgreement = Upseller2_TeamLeader2_Prov_NewAgreement
            myNew.Upseller2_TeamLeader2_Prov_RepeatAgreement = Upseller2_TeamLeader2_Prov_RepeatAgreement
            myNew.Upseller2_TeamLeader2_Prov_ProductionArticle = Upseller2_TeamLeader2_Prov_ProductionArticle
            myNew.Upseller2_TeamLeader2_Prov_FlatRateArticle = Upseller2_TeamLeader2_Prov_FlatRateArticle
            myNew.Upseller2_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit =
                Upseller2_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Upseller2_TeamLeader2_Prov_BillingMode_Month = Upseller2_TeamLeader2_Prov_BillingMode_Month
            myNew.Upseller2_TeamLeader2_Prov_BillingMode_Year = Upseller2_TeamLeader2_Prov_BillingMode_Year
            myNew.Upseller2_TeamLeader2_Prov_BillingMode_HalfYear = Upseller2_TeamLeader2_Prov_BillingMode_HalfYear
            myNew.Upseller2_TeamLeader2_Prov_BillingMode_Quarter = Upseller2_TeamLeader2_Prov_BillingMode_Quarter
            myNew.Upseller2_TeamLeader2_Prov_BillingMode_Singel = Upseller2_TeamLeader2_Prov_BillingMode_Singel
            myNew.Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit =
                Upseller2_TeamLeader2_Prov_BillingMode_SingelSplit
            myNew.Upseller2_Teamleader2_Prov_ToShedule = Upseller2_Teamleader2_Prov_ToShedule

            ' The Upseller2 sales-manager block is the last of the twelve hierarchy blocks. After
            ' it only Upseller2's own rates remain.
            myNew.Upseller2_SalesManager1_IdKey = Upseller2_SalesManager1_IdKey
            myNew.Upseller2_SalesManager1 = Upseller2_SalesManager1?.Clone()
            myNew.Upseller2_SalesManager1_Advance_Base = Upseller2_SalesManager1_Advance_Base
            myNew.Upseller2_SalesManager1_AdvanceMaxMonth = Upseller2_SalesManager1_AdvanceMaxMonth
            myNew.Upseller2_SalesManager1_Prov_NewAgreement = Upseller2_SalesManager1_Prov_NewAgreement
            myNew.Upseller2_SalesManager1_Prov_RepeatAgreement = Upseller2_SalesManager1_Prov_RepeatAgreement
            myNew.Upseller2_SalesManager1_Prov_ProductionArticle = Upseller2_SalesManager1_Prov_ProductionArticle
            myNew.Upseller2_SalesManager1_Prov_FlatRateArticle = Upseller2_SalesManager1_Prov_FlatRateArticle
            myNew.Upseller2_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit =
                Upseller2_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            myNew.Upseller2_SalesManager1_Prov_BillingMode_Month = Upseller2_SalesManager1_Prov_BillingMode_Month
            myNew.Upseller2_SalesManager1_Prov_BillingMode_Year = Upseller2_SalesManager1_Prov_BillingMode_Year
            myNew.Upseller2_SalesManager1_Prov_BillingMode_HalfYear = Upseller2_SalesManager1_Prov_BillingMode_HalfYear
            myNew.Upseller2_SalesManager1_Prov_BillingMode_Quarter = Upseller2_SalesManager1_Prov_BillingMode_Quarter
            myNew.Upseller2_SalesManager1_Prov_BillingMode_Singel = Upseller2_SalesManager1_Prov_BillingMode_Singel
            myNew.Upseller2_SalesManager1_Prov_BillingMode_SingelSplit =
                Upseller2_SalesManager1_Prov_BillingMode_SingelSplit
            myNew.Upseller2_SalesManager1_Prov_ToShedule = Upseller2_SalesManager1_Prov_ToShedule




            ' Same member set as the Upseller1 list above. Keep the two lists in step when either
            ' one changes.
            myNew.Upseller2_Prov_FlatRateArticle = Upseller2_Prov_FlatRateArticle
            myNew.Upseller2_Prov_ProductionArticle = Upseller2_Prov_ProductionArticle
            myNew.Upseller2_Prov_FocusBoni = Upseller2_Prov_FocusBoni
            myNew.Upseller2_TeamLeader1_Prov_FocusBoni = Upseller2_TeamLeader1_Prov_FocusBoni
            myNew.Upseller2_TeamLeader2_Prov_FocusBoni = Upseller2_TeamLeader2_Prov_FocusBoni
            myNew.Upseller2_Prov_ToShedule = Upseller2_Prov_ToShedule
            myNew.Upseller2_Prov_BillingMode_SingelSplit = Upseller2_Prov_BillingMode_SingelSplit
            myNew.Upseller2_Prov_BillingMode_Singel = Upseller2_Prov_BillingMode_Singel
            myNew.Upseller2_Prov_BillingMode_Quarter = Upseller2_Prov_BillingMode_Quarter
            myNew.Upseller2_Prov_BillingMode_HalfYear = Upseller2_Prov_BillingMode_HalfYear
            myNew.Upseller2_Prov_BillingMode_Year = Upseller2_Prov_BillingMode_Year
            myNew.Upseller2_Prov_BillingMode_Month = Upseller2_Prov_BillingMode_Month
            myNew.Upseller2_Prov_RepeatAgreement = Upseller2_Prov_RepeatAgreement
            myNew.Upseller2_Prov_NewAgreement = Upseller2_Prov_NewAgreement
            ' The Upseller2 lower limit, like Upseller1's, is kept in this list rather than in the
            ' agents' lower-limit group.
            myNew.Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = Upseller2_Prov_ProductionFlatRateArticle_LowerLimit
            ' The two Upseller2 advance bases are the last members copied before the method
            ' returns. A member added after them is still copied, as long as its line comes before
            ' the return.
            myNew.Upseller2_AdvanceRepeat_Base = Upseller2_AdvanceRepeat_Base
            myNew.Upseller2_Advance_Base = Upseller2_Advance_Base


            ' Assigning to the function name sets the return value, and the method ends right after.
            Clone = myNew
        End Function




    End Class


End Namespace
