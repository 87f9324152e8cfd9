' Columns of an existing-customers export, numbered implicitly from None 0 to
' Agreement_PositionFullSales 61, so member order fixes every value. Agent1, Agent3, Upseller1 and
' Upseller2 each get a block of six members: IdKey and MatchCode for the person, then the same
' pair for TeamLeader1 and for TeamLeader2.
Namespace Excel.Statistic.DORLAZA
    Public Enum enumColumnInfo_Export_Dorlaza_ExistingCustomers
        None
        Customer_IdKey
        Customer_MatchCode
        Customer_Number
        Customer_BackOfficeUser
        Customer_Name2
        Customer_City
        Customer_District
        Customer_Phone
        Customer_Mail
        Customer_DocumentBillStatus
        Customer_IsKeyAccount

        CancelDate
        Agreement_StartDate
        Agreement_EndDate
        Agreement_SendStartDate
        Agreement_SendEndDate
        Agreement_IsLocked
        Agreement_LockedDate

        Agreement_IsRepeated
        Agreement_RepeatType
        Agreement_IsUpselling

        Agreement_InsertDate

        ''' <summary>
        ''' The four role blocks start at 23, 29, 35 and 41. Their roles and two team-leader levels
        ''' match enumAgent1IdKeyType, except that its SalesManager level has no column here.
        ''' </summary>
        Agent1_IdKey
        Agent1_MatchCode
        Agent1_TeamLeader1_IdKey
        Agent1_TeamLeader1_MatchCode
        Agent1_TeamLeader2_IdKey
        Agent1_TeamLeader2_MatchCode

        Agent3_IdKey
        Agent3_MatchCode
        Agent3_TeamLeader1_IdKey
        Agent3_TeamLeader1_MatchCode
        Agent3_TeamLeader2_IdKey
        Agent3_TeamLeader2_MatchCode

        Upseller1_IdKey
        Upseller1_MatchCode
        Upseller1_TeamLeader1_IdKey
        Upseller1_TeamLeader1_MatchCode
        Upseller1_TeamLeader2_IdKey
        Upseller1_TeamLeader2_MatchCode


        Upseller2_IdKey
        Upseller2_MatchCode
        Upseller2_TeamLeader1_IdKey
        Upseller2_TeamLeader1_MatchCode
        Upseller2_TeamLeader2_IdKey
        Upseller2_TeamLeader2_MatchCode

        Object_IdKey
        Object_MatchCode
        Object_District

        Segment_Name
        Partner_Name

        IsProviStop
        IsProviStono

        Agreement_BillingMode
        Agreement_AgreementMode
        Agreement_RunTime
        Agreement_BillingCounts
        Agreement_FullSales
        Agreement_MonthSales
        Agreement_YearSales
        Agreement_PositionFullSales
    End Enum

End Namespace
