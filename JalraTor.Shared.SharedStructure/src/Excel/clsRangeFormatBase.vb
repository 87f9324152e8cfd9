' Describes the formatting of a spreadsheet cell range: number format, bold, strikethrough,
' colours, per-side borders, wrapping and alignment. Nullable members and Nothing borders stand
' for "not set", so an explicit value can be told apart from none. Bold and strikethrough are
' plain Booleans that default to False. One constructor builds a format from optional arguments,
' and another copies the values of any iRangeFormatBase.
Imports System.Drawing.Color

Namespace Excel
    <Serializable>
    Public Class clsRangeFormatBase
        Implements iRangeFormatBase

        Public Property IsStrikethrough As Boolean = False Implements iRangeFormatBase.IsStrikethrough
        Public Property IsBold As Boolean = False Implements iRangeFormatBase.IsBold
        Public Property NumberFormat As String = Nothing Implements iRangeFormatBase.NumberFormat
        ''' <summary>
        ''' Color? rather than Color, so Nothing stays distinct from every real colour value such as
        ''' Black.
        ''' </summary>
        Public Property BackgroundColor As Color? = Nothing Implements iRangeFormatBase.BackgroundColor
        Public Property FontColor As Color? = Nothing Implements iRangeFormatBase.FontColor
        Public Property BorderTop As clsBorder = Nothing Implements iRangeFormatBase.BorderTop
        Public Property BorderRight As clsBorder = Nothing Implements iRangeFormatBase.BorderRight
        Public Property BorderBottom As clsBorder = Nothing Implements iRangeFormatBase.BorderBottom
        Public Property BorderLeft As clsBorder = Nothing Implements iRangeFormatBase.BorderLeft
        Public Property WrapText As Boolean? = Nothing Implements iRangeFormatBase.WrapText
        Public Property HorizontalAlignment As enumXlHAlign? = Nothing Implements iRangeFormatBase.HorizontalAlignment
        Public Property VerticalAlignment As enumXlVAlign? = Nothing Implements iRangeFormatBase.VerticalAlignment

        ''' <summary>
        ''' True only when all four sides are Nothing; setting any single side, for example just
        ''' BorderBottom, makes it False.
        ''' </summary>
        Public ReadOnly Property IsBorderNull As Boolean
            Get
                Return Me.BorderBottom Is Nothing AndAlso Me.BorderLeft Is Nothing AndAlso Me.BorderRight Is Nothing AndAlso Me.BorderTop Is Nothing
            End Get
        End Property

        ''' <summary>
        ''' Every argument is optional, so New() yields a format with nothing set. Format is stored
        ''' as NumberFormat.
        ''' </summary>
        Public Sub New(Optional ByVal Format As String = Nothing, Optional ByVal IsBold As Boolean = False, Optional ByVal BackgroundColor As Color? = Nothing, Optional ByVal FontColor As Color? = Nothing, Optional ByVal Border As clsBorder = Nothing, Optional ByVal BorderTop As clsBorder = Nothing, Optional ByVal BorderRight As clsBorder = Nothing, Optional ByVal BorderBottom As clsBorder = Nothing, Optional ByVal BorderLeft As clsBorder = Nothing, Optional ByVal WrapText As Boolean? = Nothing, Optional ByVal HorizontalAlignment As enumXlHAlign? = Nothing, Optional ByVal VerticalAlignment As enumXlVAlign? = Nothing, Optional ByVal IsStrikethrough As Boolean = False)
            Me.NumberFormat = Format
            Me.IsBold = IsBold
            Me.IsStrikethrough = IsStrikethrough
            Me.BackgroundColor = BackgroundColor
            Me.FontColor = FontColor
            ' Border overrides the per-side arguments: New(Border:=a, BorderTop:=b) sets all four
            ' sides to a and discards b. The four sides then reference the same clsBorder object,
            ' so a change made through one side shows on all of them.
            If Border IsNot Nothing Then
                Me.BorderTop = Border
                Me.BorderBottom = Border
                Me.BorderRight = Border
                Me.BorderLeft = Border
            Else
                Me.BorderTop = BorderTop
                Me.BorderBottom = BorderBottom
                Me.BorderRight = BorderRight
                Me.BorderLeft = BorderLeft
            End If
            Me.WrapText = WrapText
            Me.HorizontalAlignment = HorizontalAlignment
            Me.VerticalAlignment = VerticalAlignment
        End Sub

        ''' <summary>
        ''' A Nothing Item leaves every property at its default. Border objects are assigned as Item
        ''' returns them and are not cloned here.
        ''' </summary>
        Public Sub New(ByVal Item As iRangeFormatBase)
            If Item IsNot Nothing Then
                Me.NumberFormat = Item.NumberFormat
                Me.IsBold = Item.IsBold
                Me.IsStrikethrough = Item.IsStrikethrough
                Me.BackgroundColor = Item.BackgroundColor
                Me.FontColor = Item.FontColor
                Me.BorderTop = Item.BorderTop
                Me.BorderBottom = Item.BorderBottom
                Me.BorderRight = Item.BorderRight
                Me.BorderLeft = Item.BorderLeft
                Me.WrapText = Item.WrapText
                Me.HorizontalAlignment = Item.HorizontalAlignment
                Me.VerticalAlignment = Item.VerticalAlignment
            End If
        End Sub
    End Class
End Namespace
