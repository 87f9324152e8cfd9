Imports System.Runtime.CompilerServices

''' <summary>
''' Extension helpers shared by the data model: copies that pass Nothing on, date ordering,
''' file sizes and colours as text.
''' </summary>
Public Module CSStructureExtension

    ''' <summary>
    ''' A copy made by the item's own Clone, or Nothing for Nothing. An item that is no
    ''' ICloneable is handed on as it is.
    ''' </summary>
    <Extension>
    Public Function CloneOrNull(Of T)(ByVal Item As T) As T
        If Item Is Nothing Then Return Nothing
        Dim tmpCloneable As ICloneable = TryCast(Item, ICloneable)
        If tmpCloneable Is Nothing Then Return Item
        Return DirectCast(tmpCloneable.Clone, T)
    End Function

    ''' <summary>
    ''' A new list with a copy of each item (see CloneOrNull), or Nothing for Nothing.
    ''' </summary>
    <Extension>
    Public Function CloneListOrNull(Of T)(ByVal List As IEnumerable(Of T)) As List(Of T)
        If List Is Nothing Then Return Nothing
        Return (From tmpItem As T In List Select tmpItem.CloneOrNull).ToList
    End Function

    ''' <summary>
    ''' The object itself; lets a With block hand on its subject.
    ''' </summary>
    <Extension>
    Public Function Self(Of T)(ByVal Item As T) As T
        Return Item
    End Function

    ''' <summary>
    ''' The copy of an ICloneable as TResult, or Nothing for Nothing.
    ''' </summary>
    <Extension>
    Public Function CloneOrNull(Of TResult)(ByVal Item As ICloneable) As TResult
        If Item Is Nothing Then Return Nothing
        Return DirectCast(Item.Clone, TResult)
    End Function

    ''' <summary>
    ''' True when Value sorts before CompareValue (dates, enums by their number).
    ''' </summary>
    <Extension>
    Public Function IsLower(Of T As {Structure, IComparable})(ByVal Value As T, ByVal CompareValue As T) As Boolean
        Return Value.CompareTo(CompareValue) < 0
    End Function

    ''' <summary>
    ''' True when Value sorts after CompareValue.
    ''' </summary>
    <Extension>
    Public Function IsUpper(Of T As {Structure, IComparable})(ByVal Value As T, ByVal CompareValue As T) As Boolean
        Return Value.CompareTo(CompareValue) > 0
    End Function

    ''' <summary>
    ''' True when both values exist and Value sorts before CompareValue.
    ''' </summary>
    <Extension>
    Public Function IsLower(Of T As {Structure, IComparable})(ByVal Value As T?, ByVal CompareValue As T?) As Boolean
        Return Value.HasValue AndAlso CompareValue.HasValue AndAlso Value.Value.CompareTo(CompareValue.Value) < 0
    End Function

    ''' <summary>
    ''' True when both values exist and Value sorts after CompareValue.
    ''' </summary>
    <Extension>
    Public Function IsUpper(Of T As {Structure, IComparable})(ByVal Value As T?, ByVal CompareValue As T?) As Boolean
        Return Value.HasValue AndAlso CompareValue.HasValue AndAlso Value.Value.CompareTo(CompareValue.Value) > 0
    End Function

    ''' <summary>
    ''' True when Value exists and its day is on or before the target day.
    ''' </summary>
    <Extension>
    Public Function IsDateExistAndLowerTargetDate(ByVal TargetDate As Date, ByVal Value As Date?) As Boolean
        Return Value.HasValue AndAlso Value.Value.Date <= TargetDate.Date
    End Function

    ''' <summary>
    ''' A byte count as text in B, KB, MB, GB or TB (steps of 1024), e.g. 1536 gives "1,5 KB"
    ''' under a German culture.
    ''' </summary>
    Public Function ByteSizeToString(ByVal Size As Long) As String
        Dim tmpUnits As String() = {"B", "KB", "MB", "GB", "TB"}
        Dim tmpValue As Double = Size
        Dim tmpUnit As Integer = 0
        While Math.Abs(tmpValue) >= 1024 AndAlso tmpUnit < tmpUnits.Length - 1
            tmpValue /= 1024
            tmpUnit += 1
        End While
        Return tmpValue.ToString("0.##") & " " & tmpUnits(tmpUnit)
    End Function

    ''' <summary>
    ''' A colour as "#AARRGGBB" (what ColorConverter reads back), or Nothing for Nothing.
    ''' </summary>
    <Extension>
    Public Function ColorToHexString(ByVal Value As System.Drawing.Color?) As String
        If Not Value.HasValue Then Return Nothing
        With Value.Value
            Return "#" & .A.ToString("X2") & .R.ToString("X2") & .G.ToString("X2") & .B.ToString("X2")
        End With
    End Function

End Module
