' Describes an article statistic query: a date range, ten clsSQLSelectDefinition selections, entry
' and value kinds, an optional article key and document type, and a list of document types. Clone
' rebuilds each part through CloneOrNull and CloneListOrNull. Equals compares every field,
' delegating to each selection's own Equals.
Imports CSStructure

Namespace Statistic

Public Class clsFilter_Statistic_ArticleQuery
	Implements ICloneable

	Property RangeType As enumRangeType

	Property StartDate As Date?
	Property EndDate As Date?
	''' <summary>
	''' Each selection starts as its own instance, and Equals calls Equals directly on the compared
	''' filter's selections, so these are expected to be non-null.
	''' </summary>
	Property PaymentPractice As New clsSQLSelectDefinition
	Property Agent As New clsSQLSelectDefinition
	Property [Object] As New clsSQLSelectDefinition
	Property State As New clsSQLSelectDefinition
	Property Association As New clsSQLSelectDefinition
	Property Project As New clsSQLSelectDefinition
	Property DocumentNote As New clsSQLSelectDefinition
	Property Distributor As New clsSQLSelectDefinition
	Property MaterialGroup As New clsSQLSelectDefinition
	Property DunningLetter As New clsSQLSelectDefinition
	Property GetPartialSumForAgent As Boolean = False

	Property EntryType As enumEntryType = enumEntryType.None
	Property ValueType As enumValueType = enumValueType.None
	Property ArticleIdKey As Long?

	Property Document_Type As CSStructure.enumDocumentType?

	''' <summary>
	''' No default, so this may be Nothing; Equals treats two Nothing lists as equal and compares
	''' non-null lists element by element in order.
	''' </summary>
	Property DocumentTypes As IEnumerable(Of clsFilter_Statistic_DocumentType)

	''' <summary>
	''' Value-typed fields are copied directly, while selections and the document type list go
	''' through the clone helpers and replace the fresh instances tmp was created with.
	''' </summary>
	Public Function Clone() As Object Implements System.ICloneable.Clone
		Dim tmp As New clsFilter_Statistic_ArticleQuery
		tmp.RangeType = Me.RangeType
		tmp.StartDate = Me.StartDate
		tmp.EndDate = Me.EndDate
		tmp.PaymentPractice = Me.PaymentPractice.CloneOrNull
		tmp.Agent = Me.Agent.CloneOrNull
		tmp.Object = Me.Object.CloneOrNull
		tmp.State = Me.State.CloneOrNull
		tmp.Association = Me.Association.CloneOrNull
		tmp.Project = Me.Project.CloneOrNull
		tmp.DocumentNote = Me.DocumentNote.CloneOrNull
		tmp.DocumentTypes = Me.DocumentTypes.CloneListOrNull
		tmp.Distributor = Me.Distributor.CloneOrNull
		tmp.MaterialGroup = Me.MaterialGroup.CloneOrNull
		tmp.DunningLetter = Me.DunningLetter.CloneOrNull
		tmp.GetPartialSumForAgent = Me.GetPartialSumForAgent
		tmp.EntryType = Me.EntryType
		tmp.ValueType = Me.ValueType
		tmp.ArticleIdKey = Me.ArticleIdKey
		tmp.Document_Type = Me.Document_Type

		Return tmp
	End Function

	''' <summary>
	''' Starts from equal and clears the flag on any differing field without stopping early; a null
	''' or differently typed obj falls back to Object's reference comparison, which yields False.
	''' </summary>
	Public Overrides Function Equals(ByVal obj As Object) As Boolean
		Dim Gleich As Boolean = True

		If Not obj Is Nothing AndAlso TypeOf (obj) Is clsFilter_Statistic_ArticleQuery Then

			Dim Filter As clsFilter_Statistic_ArticleQuery = DirectCast(obj, clsFilter_Statistic_ArticleQuery)
			If Not Filter.Agent.Equals(Me.Agent) Then Gleich = False
			' Nullable.Equals counts two unset keys as equal and an unset key as different from
			' any set one.
			If Not Nullable.Equals(Filter.ArticleIdKey, Me.ArticleIdKey) Then Gleich = False
			If Not Filter.Association.Equals(Me.Association) Then Gleich = False
			If Not Filter.Distributor.Equals(Me.Distributor) Then Gleich = False
			If Not Filter.DocumentNote.Equals(Me.DocumentNote) Then Gleich = False
			' Example: Nothing against an empty list counts as different, while two empty lists
			' are equal through SequenceEqual.
			If (Filter.DocumentTypes Is Nothing AndAlso Me.DocumentTypes IsNot Nothing) _
				Or (Filter.DocumentTypes IsNot Nothing AndAlso Me.DocumentTypes Is Nothing) _
				Or (Filter.DocumentTypes IsNot Nothing AndAlso Me.DocumentTypes IsNot Nothing AndAlso Not Filter.DocumentTypes.SequenceEqual(Me.DocumentTypes)) Then Gleich = False
			If Not Nullable.Equals(Filter.Document_Type, Me.Document_Type) Then Gleich = False
			If Not Filter.DunningLetter.Equals(Me.DunningLetter) Then Gleich = False
			' Two unset dates match; a set date matches only the identical value.
			If Not Filter.EndDate.Equals(Me.EndDate) Then Gleich = False
			If Filter.EntryType <> Me.EntryType Then Gleich = False
			If Filter.GetPartialSumForAgent <> Me.GetPartialSumForAgent Then Gleich = False
			If Not Filter.MaterialGroup.Equals(Me.MaterialGroup) Then Gleich = False
			If Not Filter.Object.Equals(Me.Object) Then Gleich = False
			If Not Filter.PaymentPractice.Equals(Me.PaymentPractice) Then Gleich = False
			If Not Filter.Project.Equals(Me.Project) Then Gleich = False
			If Not Filter.RangeType.Equals(Me.RangeType) Then Gleich = False
			If Not Filter.StartDate.Equals(Me.StartDate) Then Gleich = False
			If Not Filter.State.Equals(Me.State) Then Gleich = False
			If Filter.ValueType <> Me.ValueType Then Gleich = False

		Else
			Gleich = MyBase.Equals(obj)
		End If
		Return Gleich
	End Function


End Class
End Namespace
