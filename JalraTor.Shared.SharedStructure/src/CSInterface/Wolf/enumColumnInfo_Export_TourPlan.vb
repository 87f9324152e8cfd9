' Columns of the tour-plan export, numbered implicitly from CustomerNumberDistributor 0 to
' MORERelevant 64. There is no None member, so a default value already means the first column.
' Unlike the customer export, categories have only name members, with no _ID members.
Namespace CSInterface.Wolf
    Public Enum enumColumnInfo_Export_TourPlan
        CustomerNumberDistributor
        Customer_ID
        Matchcode
        Company1
        Company2
        Company3
        State

        Postcode
        City
        Street

        ''' <summary>
        ''' Agent categories 1 to 10 take values 10 to 19, so category n is at 9 + n.
        ''' </summary>
        Agent_Category_1
        Agent_Category_2
        Agent_Category_3
        Agent_Category_4
        Agent_Category_5
        Agent_Category_6
        Agent_Category_7
        Agent_Category_8
        Agent_Category_9
        Agent_Category_10
        ''' <summary>
        ''' Association 1 is at 20 and is followed by its CustomerNumber at 21. So association n ≥ 2
        ''' sits at 20 + n, e.g. 2 at 22 and 10 at 30.
        ''' </summary>
        Association_Category_1
        Association_Category_1_CustomerNumber
        Association_Category_2
        Association_Category_3
        Association_Category_4
        Association_Category_5
        Association_Category_6
        Association_Category_7
        Association_Category_8
        Association_Category_9
        Association_Category_10
        Trade
        OpeningDate
        SalesAera
        SalesAeraCovered

        SalesAeraOther1
        SalesAeraOther2
        MainType
        AgencyProvision_PY2
        AgencyProvision_PY1
        AgencyProvision_CY
        Sales_PY2
        Sales_PY1
        Sales_CY

        Distributor_ID
        Distributor
        Distributor_Agent_ID
        Distributor_Agent

        Distributor_Type
        Service_Type
        DispoTerminated

        Start_Date
        End_Date
        Rhythmus
        Next_Date
        Last_Date
        Edit_Date
        Edit_From_Matchcode
        Visit_Vertriebsbericht_PY2
        Visit_Vertriebsbericht_PY1
        Visit_Vertriebsbericht_CY
        Visit_Serviceprotokoll_PY2
        Visit_Serviceprotokoll_PY1
        Visit_Serviceprotokoll_CY
        MORERelevant

    End Enum
End Namespace
