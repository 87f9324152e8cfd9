' Serializable display settings for a statistic map: entry, value and display kinds, plus document
' type and range display value lists, both initialized empty.
Namespace Statistic

<Serializable>
Public Class clsStatisticMapSetting
	Implements ICloneable

	Property IdKey As Long
	Property Main_IdKey As Long
	Property EntryType As enumEntryType
	Property DocumentTypes As List(Of clsFilter_Statistic_DocumentType) = New List(Of clsFilter_Statistic_DocumentType)
	Property ValueType As enumValueType
	Property DisplayType As enumDisplayType
	Property RangeDisplayValue As List(Of clsRangeDisplayValue) = New List(Of clsRangeDisplayValue)


	''' <summary>
	''' IdKey and Main_IdKey keep their default zero in the copy; both lists are cloned through
	''' CloneListOrNull and cast back to List.
	''' </summary>
	Public Function Clone() As Object Implements ICloneable.Clone
		Dim tmp As New clsStatisticMapSetting
		tmp.DisplayType = Me.DisplayType
		tmp.EntryType = Me.EntryType
		tmp.DocumentTypes = DirectCast(Me.DocumentTypes.CloneListOrNull, List(Of clsFilter_Statistic_DocumentType))
		tmp.ValueType = Me.ValueType
		tmp.RangeDisplayValue = DirectCast(Me.RangeDisplayValue.CloneListOrNull, List(Of clsRangeDisplayValue))

		Return tmp
	End Function
End Class
End Namespace
