' Numbers the columns of a user-data sheet with explicit, consecutive values from 0 to 37. The
' columns fall into identity, communication, address, agent, user and save-info groups.
Namespace Excel.User.DORLAZA
Public Enum enumColumnType_UserData
    None = 0
    ID = 1
    MatchCode = 2
    Name1 = 3
    Name2 = 4

    Communication_Mail_Company = 5
    Communication_Mail_Private = 6
    Communication_Tel_Company = 7
    Communication_Tel_Private = 8

    Street = 9
    ZIP = 10
    City = 11

    ''' <summary>
    ''' The Agent group has two team-leader title columns (19, 20) that the User group lacks. User
    ''' values are therefore not Agent values plus a fixed offset: Agent_EntryDate is 21, but
    ''' User_EntryDate is 30.
    ''' </summary>
    Agent_Is = 12
    Agent_IsActive = 13
    Agent_WorkType = 14
    Agent_ProcessBy = 15
    Agent_Department = 16
    Agent_AgentType = 17
    Agent_MainType_Title = 18
    Agent_Teamleader1_Title = 19
    Agent_Teamleader2_Title = 20
    Agent_EntryDate = 21
    Agent_ExitDate = 22

    User_Is = 23
    User_IsActive = 24
    User_WorkType = 25
    User_ProcessBy = 26
    User_Department = 27
    User_AgentType = 28
    User_MainType_Title = 29
    User_EntryDate = 30
    User_ExitDate = 31

    ''' <summary>
    ''' Both creation and last edit are recorded the same way, as a date, a match code and an id
    ''' key.
    ''' </summary>
    SaveInfo_NewDate = 32
    SaveInfo_NewUserMatchcode = 33
    SaveInfo_NewUserIdKey = 34
    SaveInfo_EditDate = 35
    SaveInfo_EditUserMatchcode = 36
    SaveInfo_EditUserIdKey = 37
End Enum
End Namespace
