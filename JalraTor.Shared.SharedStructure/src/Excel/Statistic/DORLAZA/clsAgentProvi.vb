' Holds one set of commission rates, advance settings, reserve limits and running balances, linked
' to an agent through Agent_IdKey, as a plain data object. Callers read and set its public
' properties directly. Clone yields an independent duplicate. The Serializable attribute lets the
' whole object be written out and restored.
Namespace Excel.Statistic.DORLAZA


    ''' <summary>
    ''' Serializable covers every auto-property's backing field, so any property added later must
    ''' also be of a serializable type, or serializing the object fails.
    ''' </summary>
    <Serializable()>
    Public Class clsAgentProvi
        Implements ICloneable
        ''' <summary>
        ''' ID
        ''' </summary>
        Public Property IdKey As Long
        ''' <summary>
        ''' Bevollmächtigter ID
        ''' </summary>
        Public Property Agent_IdKey As Long?

        ''' <summary>
        ''' Every new instance starts as None, including the one Clone creates, which then
        ''' overwrites it with the source value.
        ''' </summary>
        Public Property Agent_Type As CSStructure.enumELTADEXProvisionType = CSStructure.enumELTADEXProvisionType.None

        ''' <summary>
        ''' Because the date is nullable, Nothing stays distinct from any real date, and no default
        ''' is set here.
        ''' </summary>
        Public Property ProvisionCalculateSince As Date?

        ''' <summary>
        ''' PROVISION %  Für  Provision Neue Verträge 
        ''' </summary>
        Public Property Prov_AgreementNew As Decimal

        ''' <summary>
        ''' PROVISION %  Für  Provision Wiederholungs  Verträge 
        ''' </summary>
        Public Property Prov_AgreementRepeat As Decimal

        Public Property Prov_AgreementUpsellingNew As Decimal
        Public Property Prov_AgreementUpsellingRepeat As Decimal
        ''' <summary>
        ''' PROVISION  Vertragzahlungsart Einmalzahlung
        ''' </summary>
        Public Property Prov_PaymentType_Single As Decimal?

        ''' <summary>
        ''' Every payment-type rate is nullable, so Nothing stays distinct from an explicit 0. The
        ''' non-nullable agreement rates above read 0 when unset.
        ''' </summary>
        Public Property Prov_PaymentType_SingleHalf As Decimal?

        Public Property Prov_PaymentType_Month As Decimal?

        ''' <summary>
        ''' PROVISION  Vertragzahlungsart Vierteljährlig
        ''' </summary>
        Public Property Prov_PaymentType_Quarter As Decimal?

        Public Property Prov_PaymentType_Year As Decimal?

        Public Property Prov_PaymentType_HalfYear As Decimal?

        ''' <summary>
        ''' PROVISION BONUS für jeden Betreute Kunden Neue Verträge
        ''' </summary>
        Public Property Prov_CustomerCare As Decimal

        ''' <summary>
        ''' PROVISION BONUS für jeden Betreute Kunden Wiederholungs Verträge 
        ''' </summary>
        Public Property Prov_CustomerCare_Repeat As Decimal

        Public Property Prov_OtherMeetingGenerate As Decimal
        Public Property Prov_Production As Decimal?

        Public Property Prov_FlatRate As Decimal?

        Public Property Prov_FlatRateProductionLimit As Decimal?

        ''' <summary>
        ''' This limit and AdvanceMonth are nullable, but Advance_Basic is not. A missing limit or
        ''' month is therefore Nothing, while a missing basic amount reads as 0.
        ''' </summary>
        Public Property AdvanceLimit As Decimal?

        Public Property AdvanceMonth As Integer?

        ''' <summary>
        ''' Vorauszahlung je Verkauf: Cent
        ''' </summary>
        Public Property Advance_Basic As Decimal

        Public Property AdvanceUpsellingMonth As Integer?
        Public Property AdvanceUpselling_Basic As Decimal
        Public Property AdvanceUpselling_Renewal As Decimal


        ''' <summary>
        ''' Stromo Rücklagen Begrenzung 0.00
        ''' </summary>
        Public Property StronoReserves_Limit As Decimal?

        Public Property StronoReserves_Percent As Decimal?

        ''' <summary>
        ''' Both deadline days are plain Integers with no range check here, so 0 or negative values
        ''' are stored as given.
        ''' </summary>
        Public Property DeadlineDayCalculate_Advacne As Integer

        Public Property DeadlineDayCalculate_Provision As Integer

        ''' <summary>
        ''' Vorauszahlung: Guthaben/Restguthaben  in Euro
        ''' </summary>
        Public Property Advance_Balance As Decimal

        ''' <summary>
        ''' The balance fields are non-nullable and start at 0 on a new instance.
        ''' </summary>
        Public Property HoldbackReserves_Balance As Decimal

        ''' <summary>
        ''' The result is typed as Object, so callers must cast it back to clsAgentProvi.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            ' Copies all 32 properties by name. Each one is a value type or a nullable value type,
            ' so the copy shares no mutable state with the original, and editing either one leaves
            ' the other unchanged. Any property added to the class but not to this list would come
            ' out at its default in the copy.
            Return New clsAgentProvi With {
                .AdvanceLimit = Me.AdvanceLimit,
                .AdvanceMonth = Me.AdvanceMonth,
                .Advance_Balance = Me.Advance_Balance,
                .Advance_Basic = Me.Advance_Basic,
                .AdvanceUpselling_Basic = Me.AdvanceUpselling_Basic,
                .AdvanceUpselling_Renewal = Me.AdvanceUpselling_Renewal,
                .AdvanceUpsellingMonth = Me.AdvanceUpsellingMonth,
                .Agent_IdKey = Me.Agent_IdKey,
                .Agent_Type = Me.Agent_Type,
                .DeadlineDayCalculate_Advacne = Me.DeadlineDayCalculate_Advacne,
                .DeadlineDayCalculate_Provision = Me.DeadlineDayCalculate_Provision,
                .HoldbackReserves_Balance = Me.HoldbackReserves_Balance,
                .IdKey = Me.IdKey,
                .ProvisionCalculateSince = Me.ProvisionCalculateSince,
                .Prov_AgreementNew = Me.Prov_AgreementNew,
                .Prov_AgreementRepeat = Me.Prov_AgreementRepeat,
                .Prov_AgreementUpsellingNew = Me.Prov_AgreementUpsellingNew,
                .Prov_AgreementUpsellingRepeat = Me.Prov_AgreementUpsellingRepeat,
                .Prov_CustomerCare = Me.Prov_CustomerCare,
                .Prov_CustomerCare_Repeat = Me.Prov_CustomerCare_Repeat,
                .Prov_FlatRate = Me.Prov_FlatRate,
                .Prov_FlatRateProductionLimit = Me.Prov_FlatRateProductionLimit,
                .Prov_OtherMeetingGenerate = Me.Prov_OtherMeetingGenerate,
                .Prov_PaymentType_HalfYear = Me.Prov_PaymentType_HalfYear,
                .Prov_PaymentType_Month = Me.Prov_PaymentType_Month,
                .Prov_PaymentType_Quarter = Me.Prov_PaymentType_Quarter,
                .Prov_PaymentType_Single = Me.Prov_PaymentType_Single,
                .Prov_PaymentType_SingleHalf = Me.Prov_PaymentType_SingleHalf,
                .Prov_PaymentType_Year = Me.Prov_PaymentType_Year,
                .Prov_Production = Me.Prov_Production,
                .StronoReserves_Limit = Me.StronoReserves_Limit,
                .StronoReserves_Percent = Me.StronoReserves_Percent
            }
        End Function

    End Class

End Namespace
