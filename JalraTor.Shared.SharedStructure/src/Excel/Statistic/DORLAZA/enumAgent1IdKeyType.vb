' Encodes a role and a level in two digits. The tens digit picks Agent1, Agent3, Upseller1 or
' Upseller2 (1 to 4). The units digit picks the person itself (0), TeamLeader1, TeamLeader2 or
' SalesManager (1 to 3). For example, 32 is Upseller1_TeamLeader2.
Namespace Excel.Statistic.DORLAZA
    Public Enum enumAgent1IdKeyType
        None
        Agent1 = 10
        TeamLeader1 = 11
        TeamLeader2 = 12
        SalesManager = 13

        Agent3 = 20
        Agent3_TeamLeader1 = 21
        Agent3_TeamLeader2 = 22
        Agent3_SalesManager = 23

        Upseller1 = 30
        Upseller1_TeamLeader1 = 31
        Upseller1_TeamLeader2 = 32
        Upseller1_SalesManager = 33

        Upseller2 = 40
        Upseller2_TeamLeader1 = 41
        Upseller2_TeamLeader2 = 42
        Upseller2_SalesManager = 43

    End Enum
End Namespace
