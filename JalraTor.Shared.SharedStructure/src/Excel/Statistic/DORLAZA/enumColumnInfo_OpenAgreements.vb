' Columns numbered implicitly: None 0, then Customer_Number 1 through Agreements_PartnerName 5.
Namespace Excel.Statistic.DORLAZA
    Public Enum enumColumnInfo_OpenAgreements
        None
        Customer_Number
        Customer_Name
        Agreements_InsertDate

        Agreements_SegmentName
        Agreements_PartnerName


    End Enum
End Namespace
