' Columns of the missing-meeting export. None comes first as 0, so a default value names no
' column. The rest run from Meeting_IdKey 1 to AreaManager_MailAdr 23 in declaration order.
Namespace CSInterface.Wolf
    Public Enum enumColumnInfo_Export_MissingMeeting
        None
        Meeting_IdKey
        Meeting_StartDate
        LastDate
        Customer_IdKey
        Customer_MatchCode
        Customer_Name1
        Customer_Nr
        Customer_CountryKng
        Customer_Zip
        Customer_City
        Customer_Street
        Customer_StreetNr
        Customer_StreetNrAddOn
        Customer_StreetText
        Agent_IdKey
        Agent_MatchCode
        Agent_MailAdr
        Delivery_IdKey
        Delivery_MatchCode
        ContactRhythmus
        AreaManager_IdKey
        AreaManager_MatchCode
        AreaManager_MailAdr
    End Enum
End Namespace
