' Declares eight integer codes, 0 to 7, with None as default.
Namespace Excel.Statistic.DORLAZA
Public Enum enumInfoType

    None = 0

    ClarificationNeeded = 1

    BookedUp = 2

    Dunning1 = 3
    Dunning2 = 4
    Dunning3 = 5


    Collection = 6

    InstallmentPayer = 7

End Enum
End Namespace
