' Day classifications with fixed codes 0 to 11. Public holidays come in a full block and a half
' block, where half = full + 3; for example, OverAll 6 maps to HalfOverAll 9.
Namespace Calendar

    Public Enum enumDayValueType
        None = 0
        Ill = 1
        NoWorkDay = 2

        Holiday_Accepted = 3
        Holiday_Rejected = 4
        Holiday_Request = 5

        PublicHoliday_OverAll = 6
        PublicHoliday_OwneState = 7
        PublicHoliday_NotOwneState = 8

        PublicHoliday_HalfOverAll = 9
        PublicHoliday_HalfOwneState = 10
        PublicHoliday_HalfNotOwneState = 11

    End Enum

End Namespace
