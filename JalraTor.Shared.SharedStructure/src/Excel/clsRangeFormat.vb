' Describes cell formatting for a worksheet as plain serializable data. A format can sit on one
' 1-based cell, cover a rectangular block of cells, or apply one style to a list of addresses.
' clsRangeAddress turns a row, column and size into an A1-style string such as "B3:D6". The range
' and multi-range types turn single formats into addresses through its iRangeFormatBase
' constructor. clsRangeFormatMultiRange.GetSplit breaks a long address list into groups of ten
' that keep the same style. clsMultiRange holds any one of these items as Object and gives typed
' views of it, each returning Nothing when the item is of another type.
Namespace Excel
    <Serializable>
    Public Class clsMultiRange
        Public Sub New(BaseItem As Object)
            Me.BaseItem = BaseItem
        End Sub
        Public Property BaseItem As Object
        Public Property IsAdded As Boolean = False
        Public ReadOnly Property IsRangeFormatRange As Boolean
            Get
                Return TypeOf BaseItem Is clsRangeFormatRange
            End Get
        End Property
        ''' <summary>
        ''' This is also True for a clsRangeFormatRange, because that class inherits clsRangeFormat.
        ''' Test IsRangeFormatRange first when the two must be told apart.
        ''' </summary>
        Public ReadOnly Property IsRangeFormat As Boolean
            Get
                Return TypeOf BaseItem Is clsRangeFormat
            End Get
        End Property
        Public ReadOnly Property IsRangeAddress As Boolean
            Get
                Return TypeOf BaseItem Is clsRangeAddress
            End Get
        End Property
        Public ReadOnly Property IsIRangeFormatBase As Boolean
            Get
                Return TypeOf BaseItem Is iRangeFormatBase
            End Get
        End Property
        ''' <summary>
        ''' Like the other typed views below, this returns the held item cast to the type, or
        ''' Nothing when IsIRangeFormatBase is False, so callers check for Nothing instead of facing
        ''' a failed DirectCast.
        ''' </summary>
        Public ReadOnly Property iRangeFormatBase As iRangeFormatBase
            Get
                If IsIRangeFormatBase Then
                    Return DirectCast(BaseItem, iRangeFormatBase)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        Public ReadOnly Property RangeFormatRange As clsRangeFormatRange
            Get
                If IsRangeFormatRange Then
                    Return DirectCast(BaseItem, clsRangeFormatRange)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        Public ReadOnly Property RangeFormat As clsRangeFormat
            Get
                If IsRangeFormat Then
                    Return DirectCast(BaseItem, clsRangeFormat)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        Public ReadOnly Property RangeAddress As clsRangeAddress
            Get
                If IsRangeAddress Then
                    Return DirectCast(BaseItem, clsRangeAddress)
                Else
                    Return Nothing
                End If
            End Get
        End Property
    End Class
    <Serializable>
    Public Class clsRangeFormat
        Inherits clsRangeFormatBase
        Public Sub New(RowIndex As Integer, ColIndex As Integer, Optional Format As String = Nothing, Optional IsBold As Boolean = False, Optional BackgroundColor As Drawing.Color? = Nothing, Optional FontColor As Drawing.Color? = Nothing, Optional Border As clsBorder = Nothing, Optional WrapText As Boolean? = Nothing, Optional IsStrikethrough As Boolean = False)
            MyBase.New(Format, IsBold, BackgroundColor, FontColor, Border, Nothing, Nothing, Nothing, Nothing, WrapText, Nothing, Nothing, IsStrikethrough)
            Me.RowIndex = RowIndex
            Me.ColIndex = ColIndex
        End Sub
        ''' <summary>
        ''' Takes its styling from an existing iRangeFormatBase item through the base constructor
        ''' and adds only the cell position.
        ''' </summary>
        Public Sub New(RowIndex As Integer, ColIndex As Integer, BaseItem As iRangeFormatBase)
            MyBase.New(BaseItem)
            Me.RowIndex = RowIndex
            Me.ColIndex = ColIndex
        End Sub
        Public Property RowIndex As Integer
        Public Property ColIndex As Integer

    End Class
    <Serializable>
    Public Class clsRangeFormatRange
        Inherits clsRangeFormat
        Implements iRangeFormatBaseDoMerge

        Public Sub New(RowSize As Integer, ColSize As Integer, RowIndex As Integer, ColIndex As Integer, Optional Format As String = Nothing, Optional IsBold As Boolean = False, Optional BackgroundColor As Drawing.Color? = Nothing, Optional FontColor As Drawing.Color? = Nothing, Optional Border As clsBorder = Nothing, Optional WrapText As Boolean? = Nothing, Optional HorizontalAlignment As enumXlHAlign? = Nothing, Optional VerticalAlignment As enumXlVAlign? = Nothing, Optional IsStrikethrough As Boolean = False)
            ' WrapText goes to the base as Nothing and is set afterwards together with the two
            ' alignments, which the clsRangeFormat constructor does not accept.
            MyBase.New(RowIndex, ColIndex, Format, IsBold, BackgroundColor, FontColor, Border, Nothing, IsStrikethrough)
            Me.WrapText = WrapText
            Me.HorizontalAlignment = HorizontalAlignment
            Me.VerticalAlignment = VerticalAlignment
            Me.RowSize = RowSize
            Me.ColSize = ColSize
        End Sub
        ''' <summary>
        ''' Copies position and styling from a single-cell format; RowSize and ColSize keep their
        ''' default of 1.
        ''' </summary>
        Public Sub New(BaseItem As clsRangeFormat)
            MyBase.New(BaseItem.RowIndex, BaseItem.ColIndex, BaseItem)

        End Sub
        Public Sub New(RowIndex As Integer, ColIndex As Integer, BaseItem As iRangeFormatBase)
            MyBase.New(RowIndex, ColIndex, BaseItem)

        End Sub
        Public Sub New(RowSize As Integer, ColSize As Integer, RowIndex As Integer, ColIndex As Integer, BaseItem As iRangeFormatBase)
            MyBase.New(RowIndex, ColIndex, BaseItem)
            Me.RowSize = RowSize
            Me.ColSize = ColSize
        End Sub

        ''' <summary>
        ''' Count of rows and columns starting at RowIndex and ColIndex; 1 by 1 means a single cell.
        ''' </summary>
        Public Property RowSize As Integer = 1
        Public Property ColSize As Integer = 1
        Public Property DoMerge As Boolean = False Implements iRangeFormatBaseDoMerge.DoMerge
    End Class
    <Serializable>
    Public Class clsRangeFormatMultiRange
        Inherits clsRangeFormatBase
        Implements iRangeFormatBaseDoMerge


        Public Property DoMerge As Boolean = False Implements iRangeFormatBaseDoMerge.DoMerge
        Public Function GetSplit() As List(Of clsRangeFormatMultiRange)
            Dim results As New List(Of clsRangeFormatMultiRange)
            ' A Nothing or empty address list gives an empty result, not a list holding Me.
            If Addresses IsNot Nothing AndAlso Addresses.Count > 0 Then
                If Addresses.Count > 10 Then
                    ' Cuts the list into groups of ten: 25 addresses give three items with 10, 10
                    ' and 5 addresses. These point to the same clsRangeAddress objects as this
                    ' list.
                    For i As Integer = 0 To Addresses.Count - 1 Step 10
                        ' BorderTop is what reaches the constructor's Border parameter. The With
                        ' block then sets all four borders and DoMerge from this instance, so each
                        ' part matches the original.
                        results.Add(New clsRangeFormatMultiRange(Addresses.Skip(i).Take(10).ToList, NumberFormat, IsBold, BackgroundColor, FontColor, BorderTop, WrapText, HorizontalAlignment, VerticalAlignment, IsStrikethrough) With {.BorderTop = Me.BorderTop, .BorderBottom = Me.BorderBottom, .BorderLeft = Me.BorderLeft, .BorderRight = Me.BorderRight, .DoMerge = Me.DoMerge})
                    Next
                Else
                    ' With ten or fewer addresses the instance itself is returned, not a copy, so
                    ' changing the result changes this object.
                    results.Add(Me)
                End If
            End If
            Return results
        End Function
        Public Property Addresses As List(Of clsRangeAddress) = New List(Of clsRangeAddress)
        Public Sub New(Addresses As List(Of clsRangeAddress), Optional Format As String = Nothing, Optional IsBold As Boolean = False, Optional BackgroundColor As Drawing.Color? = Nothing, Optional FontColor As Drawing.Color? = Nothing, Optional Border As clsBorder = Nothing, Optional WrapText As Boolean? = Nothing, Optional HorizontalAlignment As enumXlHAlign? = Nothing, Optional VerticalAlignment As enumXlVAlign? = Nothing, Optional IsStrikethrough As Boolean = False)
            MyBase.New(Format, IsBold, BackgroundColor, FontColor, Border, Nothing, Nothing, Nothing, Nothing, WrapText, HorizontalAlignment, VerticalAlignment, IsStrikethrough)
            Me.Addresses = Addresses
        End Sub
        Public Sub New(Addresses As iRangeFormatBase)
            ' Only number format, bold and the two colours go through the base constructor.
            ' Borders, wrap, alignments and strikethrough are copied one by one below.
            MyBase.New(Addresses.NumberFormat, Addresses.IsBold, Addresses.BackgroundColor, Addresses.FontColor, Nothing, Nothing, Nothing, Nothing, Nothing)
            ' DoMerge can only be read from items that implement iRangeFormatBaseDoMerge; for any
            ' other item it stays False.
            If TypeOf Addresses Is iRangeFormatBaseDoMerge Then
                Dim tmp As iRangeFormatBaseDoMerge = Addresses
                Me.DoMerge = tmp.DoMerge
            End If
            Me.BorderBottom = Addresses.BorderBottom
            Me.BorderLeft = Addresses.BorderLeft
            Me.BorderRight = Addresses.BorderRight
            Me.BorderTop = Addresses.BorderTop
            Me.WrapText = Addresses.WrapText
            Me.HorizontalAlignment = Addresses.HorizontalAlignment
            Me.VerticalAlignment = Addresses.VerticalAlignment
            Me.IsStrikethrough = Addresses.IsStrikethrough
            ' The one source item becomes the only address, sized by the clsRangeAddress
            ' conversion of that item.
            Me.Addresses = {New clsRangeAddress(Addresses)}.ToList

        End Sub
        Public Sub New(Addresses As IEnumerable(Of iRangeFormatBase), Optional Format As String = Nothing, Optional IsBold As Boolean = False, Optional BackgroundColor As Drawing.Color? = Nothing, Optional FontColor As Drawing.Color? = Nothing, Optional Border As clsBorder = Nothing, Optional WrapText As Boolean? = Nothing, Optional HorizontalAlignment As enumXlHAlign? = Nothing, Optional VerticalAlignment As enumXlVAlign? = Nothing, Optional IsStrikethrough As Boolean = False)
            MyBase.New(Format, IsBold, BackgroundColor, FontColor, Border, Nothing, Nothing, Nothing, Nothing, WrapText, HorizontalAlignment, VerticalAlignment, IsStrikethrough)
            ' Only positions are taken from the items; all styling comes from the optional
            ' parameters, so items with different styles end up sharing one.
            Me.Addresses = Addresses.Select(Function(i) New clsRangeAddress(i)).ToList

        End Sub
    End Class
    <Serializable>
    Public Class clsRangeAddress
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Turns a 1-based column number into letters, where 1 is A, 26 is Z and 27 is AA. For 28,
        ''' (28-1) Mod 26 = 1 gives B and the dividend becomes 1, then 1 gives A, so the result is
        ''' AB. The division always equals k + 1/26, so CInt rounds it to k. Zero or a negative
        ''' number gives an empty string.
        ''' </summary>
        Private Function GetExcelColumnName(columnNumber As Integer) As String
            Dim dividend As Integer = columnNumber
            Dim columnName As String = String.Empty
            Dim modulo As Integer

            Do While dividend > 0
                modulo = (dividend - 1) Mod 26
                columnName = Convert.ToChar(65 + modulo).ToString() & columnName
                dividend = CInt((dividend - modulo) / 26)
            Loop

            Return columnName
        End Function
        Public Function GetExcelAddressString() As String
            ' The end cell is the start plus the size minus one: RowIndex 3, ColIndex 2, RowSize 4
            ' and ColSize 3 give B3:D6. A single cell still gives a pair such as A1:A1.
            Return $"{GetExcelColumnName(ColIndex)}{RowIndex}:{GetExcelColumnName(ColIndex + ColSize - 1)}{RowIndex + RowSize - 1}"
        End Function
        Public Sub New(RowIndex As Integer, ColIndex As Integer, Optional RowSize As Integer = 1, Optional ColSize As Integer = 1)
            Me.RowIndex = RowIndex
            Me.ColIndex = ColIndex
            Me.RowSize = RowSize
            Me.ColSize = ColSize
        End Sub
        Public Sub New(Item As iRangeFormatBase)
            ' clsRangeFormatRange is tested before clsRangeFormat because it inherits from it; in
            ' the other order the block size would be lost. Any other item leaves all four values
            ' at their default of 1, which is cell A1.
            If TypeOf Item Is clsRangeFormatRange Then
                Dim tmp As clsRangeFormatRange = Item
                Me.RowIndex = tmp.RowIndex
                Me.ColIndex = tmp.ColIndex
                Me.RowSize = tmp.RowSize
                Me.ColSize = tmp.ColSize
            ElseIf TypeOf Item Is clsRangeFormat Then
                Dim tmp As clsRangeFormat = Item
                Me.RowIndex = tmp.RowIndex
                Me.ColIndex = tmp.ColIndex
                Me.RowSize = 1
                Me.ColSize = 1
            End If
        End Sub
        Public Property RowIndex As Integer = 1
        Public Property ColIndex As Integer = 1
        Public Property RowSize As Integer = 1
        Public Property ColSize As Integer = 1
    End Class
    <Serializable>
    Public Class clsBorder
        ''' <summary>
        ''' The defaults describe no border: no colour, xlLineStyleNone and weight 0.
        ''' </summary>
        Public Sub New(Optional Color As Drawing.Color? = Nothing, Optional LineStyle As enumExcelXlLineStyle = enumExcelXlLineStyle.xlLineStyleNone, Optional Weight As Integer = 0)
            Me.Color = Color
            Me.LineStyle = LineStyle
            Me.Weight = Weight
        End Sub
        Public Property Color As Drawing.Color?
        Public Property LineStyle As enumExcelXlLineStyle
        Public Property Weight As Integer
    End Class

End Namespace
