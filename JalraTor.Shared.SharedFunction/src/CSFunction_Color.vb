' Converts an RGB colour with 0–255 channels to HSL and fills a new TRetValue with the hue in
' degrees and the saturation and lightness as percentages. d, the spread between the largest and
' smallest channel, is zero for greys, which keeps hue and saturation at 0.
Imports JalraTor.Shared.SharedStructure.CSStructure
Public Class CsFunction_Color
    Public Shared Function CsRgbToHsl(Of TRetValue As {New, iHSL})(rgb As iRGB) As TRetValue

        Dim r = rgb.R / 255
        Dim g = rgb.G / 255
        Dim b = rgb.B / 255

        Dim max = Math.Max(Math.Max(r, g), b)
        Dim d = max - Math.Min(Math.Min(r, g), b)
        Dim h As Decimal = 0

        If Convert.ToBoolean(d) Then

            'h = { 0(d = 0), (60 × ((g − b)/d + 0))mod 360 = max(r,g,b) = r, (60 × ((b − r)/d + 2))mod 360 = max(r,g,b) = g, (60 × ((r − g)/d + 4))mod 360 = max(r,g,b) = b

            If max = r Then
                h = (g - b) / d
            ElseIf max = g Then
                h = 2 + (b - r) / d
            Else ' max eq. b
                h = 4 + (r - g) / d
            End If

        End If

        Dim retValue As TRetValue = New TRetValue()

        ' A negative hue from the red branch is wrapped by adding 360: magenta (255, 0, 255) gives
        ' h = -1, so -60 + 360 = 300.
        Dim tmpHue As Integer = If(60 * h < 0, 60 * h + 360, 60 * h)
        retValue.H = tmpHue
        retValue.S = 100 * If(Convert.ToBoolean(d), If((2 * max - d) / 2 <= 0.5, d / (2 * max - d), d / (2 - (2 * max - d))), 0D)
        retValue.L = 100 * (2 * max - d) / 2

        Return retValue

    End Function

End Class
