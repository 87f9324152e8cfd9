' Columns of the customer export, one member per column. Values are implicit, from Customer_ID 0
' to LastMoreContact 71. Because values follow declaration order, inserting or moving a member
' renumbers every later column.
Namespace CSInterface.Wolf
    Public Enum enumColumnInfo_Export_Customer
        Customer_ID
        Matchcode
        Company1
        Company2
        Company3
        State
        Postcode
        City
        Street
        HouseNumber
        HouseNumberAddOn
        Phone
        Fax
        Mail
        Internet
        GLN
        TaxID
        ''' <summary>
        ''' Agent categories alternate an _ID member and a name member, so category n has its ID at
        ''' 15 + 2n and its name at 16 + 2n. For example, category 3 gives 21 and 22.
        ''' </summary>
        Agent_Category_1_ID
        Agent_Category_1
        Agent_Category_2_ID
        Agent_Category_2
        Agent_Category_3_ID
        Agent_Category_3
        Agent_Category_4_ID
        Agent_Category_4
        Agent_Category_5_ID
        Agent_Category_5
        Agent_Category_6_ID
        Agent_Category_6
        Agent_Category_7_ID
        Agent_Category_7
        Agent_Category_8_ID
        Agent_Category_8
        Agent_Category_9_ID
        Agent_Category_9
        Agent_Category_10_ID
        Agent_Category_10

        ''' <summary>
        ''' Only association category 1 has an extra CustomerNumber member, at 39. So for n ≥ 2,
        ''' category n has its ID at 36 + 2n, e.g. category 2 at 40.
        ''' </summary>
        Association_Category_1_ID
        Association_Category_1
        Association_Category_1_CustomerNumber
        Association_Category_2_ID
        Association_Category_2
        Association_Category_3_ID
        Association_Category_3
        Association_Category_4_ID
        Association_Category_4
        Association_Category_5_ID
        Association_Category_5
        Association_Category_6_ID
        Association_Category_6
        Association_Category_7_ID
        Association_Category_7
        Association_Category_8_ID
        Association_Category_8
        Association_Category_9_ID
        Association_Category_9
        Association_Category_10_ID
        Association_Category_10
        Trade
        OpeningDate
        SalesArea
        SalesAreaCovered
        SalesAreaOther1
        SalesAreaOther2
        MainType
        AgencyProvision_PY2
        AgencyProvision_PY1
        AgencyProvision_CY
        Sales_PY2
        Sales_PY1
        Sales_CY
        LastMoreContact
    End Enum
End Namespace
