' Part of a serializable agreement record that extends clsAgreementBillingInfo with commission and
' staffing detail; the fields it declares hold its state. Commission amounts are grouped by
' category (new agreement, repeat agreement, focus bonus, production article, flat-rate article,
' production/flat-rate lower limit, monthly billing mode). Within each category there is one field
' per role: agents, upsellers and the team leaders or sales manager linked to each of them. Each
' linked person is held as an object, an Id key and an advance month cap. Lists of sub-provision
' payments and per-person dictionaries keyed by date sit alongside those values.
Imports JalraTor.Shared.SharedStructure.Excel.Statistic.PilotList
Imports JalraTor.Shared.SharedStructure.Calendar.Date
Imports System.ComponentModel

Namespace Excel.Statistic.DORLAZA

    <Serializable()>
    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo
        Implements ICloneable
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. Because the class is marked Serializable,
        ''' any handlers attached to this event become part of the object graph when it is
        ''' serialized with a runtime formatter, so their targets must be serializable too.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Fixed German display texts for the clarification state of a billing, with "Unbekannt" as
        ''' the fallback when no state applies. Any comparison against these texts must match them
        ''' exactly, including the umlaut and the "BO" suffix.
        ''' </summary>
        Private Const _cnstBillingStateClarified_Clarified As String = "geklärt"
        Private Const _cnstBillingStateClarified_ClarifiedBO As String = "geklärt BO"
        Private Const _cnstBillingStateClarified_Unexplained As String = "ungeklärt"
        Private Const _cnstBillingStateClarified_None As String = "Unbekannt"

        ''' <summary>
        ''' These fields hold commission amounts as nullable decimals, so Nothing (no amount set)
        ''' can be told apart from an explicit 0. Names follow Role_Prov_Category, and a prefix such
        ''' as Upseller2_ marks the team leader or sales manager attached to that person rather than
        ''' to the main agent.
        ''' </summary>
        Private _Upseller2_TeamLeader1_Prov_NewAgreement As Decimal?
        Private _Upseller2_TeamLeader2_Prov_NewAgreement As Decimal?
        Private _Upseller2_SalesManager1_Prov_NewAgreement As Decimal?

        ''' <summary>
        ''' Repeat-agreement commissions cover the full role set: three agents, the main agent's
        ''' team leaders and sales manager, and the same three supervisors for Agent3, Upseller1 and
        ''' Upseller2.
        ''' </summary>
        Private _Agent1_Prov_RepeatAgreement As Decimal?
        Private _Agent2_Prov_RepeatAgreement As Decimal?
        Private _Agent3_Prov_RepeatAgreement As Decimal?
        Private _TeamLeader1_Prov_RepeatAgreement As Decimal?
        Private _TeamLeader2_Prov_RepeatAgreement As Decimal?
        Private _SalesManager1_Prov_RepeatAgreement As Decimal?
        Private _Agent3_TeamLeader1_Prov_RepeatAgreement As Decimal?
        Private _Agent3_TeamLeader2_Prov_RepeatAgreement As Decimal?
        Private _Agent3_SalesManager1_Prov_RepeatAgreement As Decimal?
        Private _Upseller1_Prov_RepeatAgreement As Decimal?
        Private _Upseller1_TeamLeader1_Prov_RepeatAgreement As Decimal?
        Private _Upseller1_TeamLeader2_Prov_RepeatAgreement As Decimal?
        Private _Upseller1_SalesManager1_Prov_RepeatAgreement As Decimal?
        Private _Upseller2_Prov_RepeatAgreement As Decimal?
        Private _Upseller2_TeamLeader1_Prov_RepeatAgreement As Decimal?
        Private _Upseller2_TeamLeader2_Prov_RepeatAgreement As Decimal?
        Private _Upseller2_SalesManager1_Prov_RepeatAgreement As Decimal?

        ''' <summary>
        ''' Focus bonus fields cover Agent1, Agent3 and both upsellers with their two team leaders
        ''' each. No sales manager or Agent2 field exists in this category, unlike the repeat and
        ''' article groups.
        ''' </summary>
        Private _FocusBoni_Mvp As Decimal?
        Private _Agent1_Prov_FocusBoni As Decimal?
        Private _Agent3_Prov_FocusBoni As Decimal?
        Private _Agent1_TeamLeader1_Prov_FocusBoni As Decimal?
        Private _Agent1_TeamLeader2_Prov_FocusBoni As Decimal?
        Private _Agent3_TeamLeader1_Prov_FocusBoni As Decimal?
        Private _Agent3_TeamLeader2_Prov_FocusBoni As Decimal?
        Private _Upseller1_Prov_FocusBoni As Decimal?
        Private _Upseller1_TeamLeader1_Prov_FocusBoni As Decimal?
        Private _Upseller1_TeamLeader2_Prov_FocusBoni As Decimal?
        Private _Upseller2_Prov_FocusBoni As Decimal?
        Private _Upseller2_TeamLeader1_Prov_FocusBoni As Decimal?
        Private _Upseller2_TeamLeader2_Prov_FocusBoni As Decimal?

        ''' <summary>
        ''' Production article commission per role, laid out with the same role set as the
        ''' repeat-agreement group.
        ''' </summary>
        Private _Agent1_Prov_ProductionArticle As Decimal?
        Private _Agent2_Prov_ProductionArticle As Decimal?
        Private _Agent3_Prov_ProductionArticle As Decimal?
        Private _TeamLeader1_Prov_ProductionArticle As Decimal?
        Private _TeamLeader2_Prov_ProductionArticle As Decimal?
        Private _SalesManager1_Prov_ProductionArticle As Decimal?
        Private _Agent3_TeamLeader1_Prov_ProductionArticle As Decimal?
        Private _Agent3_TeamLeader2_Prov_ProductionArticle As Decimal?
        Private _Agent3_SalesManager1_Prov_ProductionArticle As Decimal?
        Private _Upseller1_Prov_ProductionArticle As Decimal?
        Private _Upseller1_TeamLeader1_Prov_ProductionArticle As Decimal?
        Private _Upseller1_TeamLeader2_Prov_ProductionArticle As Decimal?
        Private _Upseller1_SalesManager1_Prov_ProductionArticle As Decimal?
        Private _Upseller2_Prov_ProductionArticle As Decimal?
        Private _Upseller2_TeamLeader1_Prov_ProductionArticle As Decimal?
        Private _Upseller2_TeamLeader2_Prov_ProductionArticle As Decimal?
        Private _Upseller2_SalesManager1_Prov_ProductionArticle As Decimal?

        ''' <summary>
        ''' Flat-rate article commission per role, with the same role layout as the production
        ''' article group.
        ''' </summary>
        Private _Agent1_Prov_FlatRateArticle As Decimal?
        Private _Agent2_Prov_FlatRateArticle As Decimal?
        Private _Agent3_Prov_FlatRateArticle As Decimal?
        Private _TeamLeader1_Prov_FlatRateArticle As Decimal?
        Private _TeamLeader2_Prov_FlatRateArticle As Decimal?
        Private _SalesManager1_Prov_FlatRateArticle As Decimal?
        Private _Agent3_TeamLeader1_Prov_FlatRateArticle As Decimal?
        Private _Agent3_TeamLeader2_Prov_FlatRateArticle As Decimal?
        Private _Agent3_SalesManager1_Prov_FlatRateArticle As Decimal?
        Private _Upseller1_Prov_FlatRateArticle As Decimal?
        Private _Upseller1_TeamLeader1_Prov_FlatRateArticle As Decimal?
        Private _Upseller1_TeamLeader2_Prov_FlatRateArticle As Decimal?
        Private _Upseller1_SalesManager1_Prov_FlatRateArticle As Decimal?
        Private _Upseller2_Prov_FlatRateArticle As Decimal?
        Private _Upseller2_TeamLeader1_Prov_FlatRateArticle As Decimal?
        Private _Upseller2_TeamLeader2_Prov_FlatRateArticle As Decimal?
        Private _Upseller2_SalesManager1_Prov_FlatRateArticle As Decimal?

        ''' <summary>
        ''' Lower-limit values for production and flat-rate articles, one per role, using the same
        ''' role layout as the two article groups above.
        ''' </summary>
        Private _Agent1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Agent2_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Agent3_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Agent3_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Agent3_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Agent3_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller1_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller1_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller1_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller2_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller2_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller2_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?
        Private _Upseller2_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit As Decimal?

        ''' <summary>
        ''' Only Agent1 has a monthly billing-mode commission field.
        ''' </summary>
        Private _Agent1_Prov_BillingMode_Month As Decimal?

        ''' <summary>
        ''' Each supervisor appears as three fields: the linked agent object, its Id key and its
        ''' advance month cap. The object and the key are separate fields, so changing one leaves
        ''' the other as it was.
        ''' </summary>
        Private _TeamLeader1 As clsAgentWithAddInfos
        Private _TeamLeader1_IdKey As Long?
        Private _TeamLeader1_AdvanceMaxMonth As Integer?
        Private _TeamLeader2 As clsAgentWithAddInfos
        Private _TeamLeader2_IdKey As Long?
        Private _TeamLeader2_AdvanceMaxMonth As Integer?
        Private _SalesManager1 As clsAgentWithAddInfos
        Private _SalesManager1_IdKey As Long?
        Private _SalesManager1_AdvanceMaxMonth As Integer?
        Private _Agent3_TeamLeader1 As clsAgentWithAddInfos
        Private _Agent3_TeamLeader1_IdKey As Long?
        Private _Agent3_TeamLeader1_AdvanceMaxMonth As Integer?
        Private _Agent3_TeamLeader2 As clsAgentWithAddInfos
        Private _Agent3_TeamLeader2_IdKey As Long?
        Private _Agent3_TeamLeader2_AdvanceMaxMonth As Integer?
        Private _Agent3_SalesManager1 As clsAgentWithAddInfos
        Private _Agent3_SalesManager1_IdKey As Long?
        Private _Agent3_SalesManager1_AdvanceMaxMonth As Integer?
        Private _Upseller1_TeamLeader1 As clsAgentWithAddInfos
        Private _Upseller1_TeamLeader1_IdKey As Long?
        Private _Upseller1_TeamLeader1_AdvanceMaxMonth As Integer?
        Private _Upseller1_TeamLeader2 As clsAgentWithAddInfos
        Private _Upseller1_TeamLeader2_IdKey As Long?
        Private _Upseller1_TeamLeader2_AdvanceMaxMonth As Integer?
        Private _Upseller1_SalesManager1 As clsAgentWithAddInfos
        Private _Upseller1_SalesManager1_IdKey As Long?
        Private _Upseller1_SalesManager1_AdvanceMaxMonth As Integer?
        Private _Upseller2_TeamLeader1 As clsAgentWithAddInfos
        Private _Upseller2_TeamLeader1_IdKey As Long?
        Private _Upseller2_TeamLeader1_AdvanceMaxMonth As Integer?
        Private _Upseller2_TeamLeader2 As clsAgentWithAddInfos
        Private _Upseller2_TeamLeader2_IdKey As Long?
        Private _Upseller2_TeamLeader2_AdvanceMaxMonth As Integer?
        Private _Upseller2_SalesManager1 As clsAgentWithAddInfos
        Private _Upseller2_SalesManager1_IdKey As Long?
        Private _Upseller2_SalesManager1_AdvanceMaxMonth As Integer?

        ''' <summary>
        ''' Plain (non-nullable) decimals and the Boolean default to 0 and False until set. Unlike
        ''' the commission fields, they cannot express "not set".
        ''' </summary>
        Private _Vat As Decimal
        Private _IsMultiAgent As Boolean
        Private _CountValue As Decimal

        ''' <summary>
        ''' The current agent and upseller assignments for the agreement. Reference fields start as
        ''' Nothing, so code that reads them must allow for an agreement without, for example, a
        ''' second agent or any upseller.
        ''' </summary>
        Private _Agent1 As clsAgentWithAddInfos
        Private _Agent2 As clsAgentWithAddInfos
        Private _Agent3 As clsAgentWithAddInfos
        Private _Upseller1 As clsAgentWithAddInfos
        Private _Upseller2 As clsAgentWithAddInfos
        ''' <summary>
        ''' A second set of agent and upseller references, kept beside the current ones, so that
        ''' both assignments can be held and compared at the same time.
        ''' </summary>
        Private _OriginalAgent1 As clsAgentWithAddInfos
        Private _OriginalAgent2 As clsAgentWithAddInfos
        Private _OriginalAgent3 As clsAgentWithAddInfos
        Private _OriginalUpseller1 As clsAgentWithAddInfos
        Private _OriginalUpseller2 As clsAgentWithAddInfos

        ''' <summary>
        ''' Nullable, so an agreement with no reduction (Nothing) is distinct from one with a
        ''' reduction of 0.
        ''' </summary>
        Private _Reduction As Decimal?

        ''' <summary>
        ''' Lists whose element type is this same class, so one record can carry other agreement
        ''' records, with a separate list for team-leader agreements. Serializing the record also
        ''' serializes every agreement these lists reference.
        ''' </summary>
        Private _AgreementList As List(Of clsAgreementInfoWithAddInfos)
        Private _TeamLeaderAgreementList As List(Of clsAgreementInfoWithAddInfos)

        ''' <summary>
        ''' German payment-interval texts, from monthly through one-time, plus a split-payment text
        ''' and the "Unbekannt" fallback for unrecognised values.
        ''' </summary>
        Private Const _cnstPaymentType_Monthly As String = "monatlich"
        Private Const _cnstPaymentType_Quarter As String = "quartal"
        Private Const _cnstPaymentType_HalfYearly As String = "halbjährlich"
        Private Const _cnstPaymentType_Yearly As String = "jährlich"
        Private Const _cnstPaymentType_OneTime As String = "einmalig"
        ''' <summary>
        ''' A literal that contains a pipe character. Code that splits text on "|" would break it
        ''' into two parts, so it must be compared as a whole.
        ''' </summary>
        Private Const _cnstPaymentType_OneTimeInPart As String = "50%|50%"
        Private Const _cnstPaymentType_Unknow As String = "Unbekannt"

        ''' <summary>
        ''' Texts for the two ways an agreement sum is applied: once with division per bill, or in
        ''' full on each bill.
        ''' </summary>
        Private Const _cnstAgreementMode_SumOneTime As String = "Vertragssumme einmalig/ Teilung pro Rechnung"
        Private Const _cnstAgreementMode_SumPerBill As String = "Vertragssumme pro Rechnung"

        ''' <summary>
        ''' Flag kept beside the movement lists below, so the record can track whether those lists
        ''' are to be saved.
        ''' </summary>
        Private _DoSave_ListAppendAgreementMovements As Boolean

        ''' <summary>
        ''' Sub-provision payment movements for the agreement. The Agent1 lists that follow keep
        ''' special payments, additional advances, incentive special payments and focus bonuses
        ''' (automatic and manual) apart from one another.
        ''' </summary>
        Private _ListAppendAgreementMovements As List(Of CSStructure.clsAgreementSubProvisionPayment)
        Private _ListAppendAgreementMovements_Agent1_SpecialPayment As List(Of CSStructure.clsAgreementSubProvisionPayment)
        Private _ListAppendAgreementMovements_Agent1_AdditionalAdvance As List(Of CSStructure.clsAgreementSubProvisionPayment)
        Private _ListAppendAgreementMovements_Agent1_SpecialPaymentIncentive As List(Of CSStructure.clsAgreementSubProvisionPayment)
        Private _ListAppendAgreementMovements_Agent1_FocusBoni As List(Of CSStructure.clsAgreementSubProvisionPayment)
        Private _ListAppendAgreementMovements_Agent1_FocusBoniManually As List(Of CSStructure.clsAgreementSubProvisionPayment)

        ''' <summary>
        ''' Advance month caps for Agent3 and the two upsellers, nullable so that "no cap set"
        ''' differs from 0. The supervisors' caps are declared with their agent fields above.
        ''' </summary>
        Private _Agent3_AdvanceMaxMonth As Integer?
        Private _Upseller1_AdvanceMaxMonth As Integer?
        Private _Upseller2_AdvanceMaxMonth As Integer?

        ''' <summary>
        ''' Date-keyed integer maps for Agent1, Agent3 and the upsellers. A Dictionary holds one
        ''' entry per date: Add with a date already present throws, while the indexer overwrites the
        ''' value stored for it.
        ''' </summary>
        Private _Agent1_YearInterVal As Dictionary(Of Date, Integer)
        Private _Agent3_YearInterVal As Dictionary(Of Date, Integer)
        Private _Upseller1_YearInterVal As Dictionary(Of Date, Integer)
        Private _Upseller2_YearInterVal As Dictionary(Of Date, Integer)

    End Class


End Namespace
