' Three selectors with implicit values: All 0, OnlyUser 1, OnlyAgent 2.
Namespace Excel.User.DORLAZA
Public Enum enumKng
    All
    OnlyUser
    OnlyAgent
End Enum
End Namespace
