' Carries a main type key and a target date for detecting bonus. The first constructor leaves both
' Nothing, and the second sets both.
Option Explicit On
Option Strict On

Namespace DatabaseFilter
	Public Class clsFilter_MainTypeObjectFocusBoni

		''' <summary>
		''' MainType for detecting bonus
		''' </summary>
		''' <returns></returns>
		Public Property MainType_IdKey As Long?

		Public Property TargetDate As DateTime?

		Public Sub New()
		End Sub

		Public Sub New(ByVal MainType_IdKey As Long?, ByVal TargetDate As DateTime?)
			Me.MainType_IdKey = MainType_IdKey
			Me.TargetDate = TargetDate
		End Sub

	End Class

End Namespace
