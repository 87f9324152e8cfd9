' Columns of an agreement export, numbered implicitly from None 0 to Agreement_IsUpselling 36.
' Each agent or upseller is a pair of IdKey and MatchCode, from Agent1 at 15 and 16 through
' Upseller2 at 21 and 22. There are no team-leader columns.
Namespace Excel.Statistic.DORLAZA
    Public Enum enumColumnInfo_ExportDorlaza_AgreementOnClosedObject
        None
        Segment_Name
        Partner_Name
        Agreement_SegmentSupervisor_IdKey
        Agreement_SegmentSupervisor_MatchCode
        Object_IdKey
        Object_MatchCode
        Object_EndDate
        Object_Nr
        Object_OtherInfo3
        Customer_IdKey
        Customer_MatchCode
        Customer_Number
        Agreement_StartDate
        Agreement_EndDate
        Agent1_IdKey
        Agent1_MatchCode

        Agent2_IdKey
        Agent2_MatchCode

        Upseller1_IdKey
        Upseller1_MatchCode

        Upseller2_IdKey
        Upseller2_MatchCode

        Bill_Numbers
        Bill_TotelSum
        Bill_IncomingSum

        Agreement_BillingMode
        Agreement_AgreementMode
        Agreement_RunTime
        Agreement_BillingCounts
        Agreement_FullSales
        Agreement_MonthSales
        Agreement_YearSales
        Agreement_PositionFullSales

        Agreement_QuitDate
        Agreement_IsRepeated
        Agreement_IsUpselling
    End Enum
End Namespace
