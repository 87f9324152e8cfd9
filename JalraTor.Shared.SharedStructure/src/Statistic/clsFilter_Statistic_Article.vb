' Filter values for an article statistic: optional cumulative date bounds, article key, display
' key, year, and statistic character and selection objects, none given defaults.
Imports CSStructure

Namespace Statistic

Public Class clsFilter_Statistic_Article
	Property CumulativeDateFrom As Date?
	Property CumulativeDateTill As Date?
	Property ArticleIdKey As Long
	Property MainDisplayKey As CSStructure.enumMainDisplayKey
	Property Year As Integer
	Property tmpStatisticCharacter As CSStructure.clsStatisticCharacter
	Property StatisticSelection As CSStructure.clsStatisticSelection
End Class

End Namespace
