' Formatting contract for a cell range. The Nullable color, alignment and wrap properties can be
' left as Nothing, while IsStrikethrough and IsBold always hold a Boolean. Each of the four
' borders is a separate clsBorder.
Imports System.Drawing


Namespace Excel
    Public Interface iRangeFormatBase

        Property IsStrikethrough As Boolean
        Property IsBold As Boolean

        Property NumberFormat As String


        Property BackgroundColor As Nullable(Of Color)
        Property FontColor As Nullable(Of Color)

        Property BorderTop As clsBorder
        Property BorderRight As clsBorder
        Property BorderBottom As clsBorder
        Property BorderLeft As clsBorder

        Property HorizontalAlignment As Nullable(Of enumXlHAlign)
        Property VerticalAlignment As Nullable(Of enumXlVAlign)

        Property WrapText As Nullable(Of Boolean)

    End Interface
End Namespace
