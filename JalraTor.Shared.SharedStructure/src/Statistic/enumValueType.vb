' Measures to aggregate, with implicit values from Count 1 through AgentProvision 7.
Namespace Statistic
Public Enum enumValueType
    None = 0
    Count

    Lot

    Net
    Sum

    GrossProfit
    AgencyProvision
    AgentProvision


End Enum
End Namespace
