' Columns of the OPAS export, numbered implicitly from None 0 to Object_IdKey 65, so inserting a
' member shifts every later value.
Namespace Excel.Statistic.DORLAZA
    Public Enum enumColumnInfo_OPAS
        None

        ''' <summary>
        ''' People columns are grouped by field, not by person. The IdKeys for Agent1 and Agent2 (2
        ''' and 3) come before their names (4 and 5), and the upsellers follow the same pattern at 6
        ''' to 9.
        ''' </summary>
        GroupDate
        Agent1_IdKey
        Agent2_IdKey
        Agent1_Name
        Agent2_Name
        Upseller1_IdKey
        Upseller2_IdKey
        Upseller1_Name
        Upseller2_Name

        StartDate
        EndDate
        VatPercent
        CustomerNumber
        PhoneNumber
        Main_IdKey
        Main_MatchCode
        Document_IdKey
        Document_Type
        DocumentNote_IdKey
        Document_Date
        Document_Nr
        DiscountCount
        IsPaymentDone
        PaymentDueDate
        PaydayOverdue

        GetIsIncompingDone

        GetDunningStateByTargetDate
        DunningState
        DunningStateTitle

        SumTotal
        PaymentType
        PaymentTypeTitle
        SumPayment
        RL_Sum
        Rl_Cost
        OPSum
        OPSumIncNeg

        GetToPayValue
        GetToPayValueAdditional
        GetToPayValueAdditionalIncNeg

        GetPayedValue
        GetOpenSum
        DunningDate

        ''' <summary>
        ''' Dunning amounts occupy values 44 to 47 and dunning dates 48 to 57, with the booked-up
        ''' amount and its net at 58 and 59.
        ''' </summary>
        DunningValue_Dunning1
        DunningValue_Dunning2
        DunningValue_Dunning3
        DunningValue_StatementOfAccount

        DunningDate_ClarificationNeeded
        DunningDate_Dunning1
        DunningDate_Dunning2
        DunningDate_Dunning3
        DunningDate_Cashing
        DunningDate_Advocat
        DunningDate_StatementOfAccount
        DunningDate_InstallmentPayer
        DunningDate_Section
        DunningDate_BookedUp

        DunningValue_BookedUp
        DunningValue_BookedUp_Net

        PaymentStatus
        KdSperre
        KdSperrGrund
        Segment
        Object_Nr
        Object_IdKey
    End Enum
End Namespace
