' Colour values and a colour scheme that turns lists of colours into WPF brushes. clsColor stores
' ARGB as four plain bytes, so it serializes as simple values, and it converts to and from
' Windows.Media.Color and nullable System.Drawing.Color. clsColorShema keeps a background and a
' foreground colour list as its serialized state. SetColors derives brushes from those lists: a
' bottom-to-top gradient for the background and a solid brush from the first foreground colour.
' The parameterless constructor marks the brushes pending, so the first access to Background or
' Foreground rebuilds them from lists that may have been filled after construction.
Imports System.ComponentModel
Imports System.Drawing

Namespace Calendar
    Public Class clsColor
        Implements ICloneable

        Public Property Red As Byte
        Public Property Green As Byte
        Public Property Blue As Byte
        Public Property Alpha As Byte

        ''' <summary>
        ''' The ignore attributes keep this computed property out of serialized output, so only the
        ''' four byte channels are stored.
        ''' </summary>
        <Xml.Serialization.XmlIgnore()>
        <Xml.Serialization.SoapIgnore()>
        Public Property WindowsMediaColor As Windows.Media.Color
            Get
                Return Windows.Media.Color.FromArgb(Alpha, Red, Green, Blue)
            End Get
            Set(value As Windows.Media.Color)
                Red = value.R
                Green = value.G
                Blue = value.B
                Alpha = value.A
            End Set
        End Property

        ''' <summary>
        ''' All channels stay zero, which is fully transparent black. XmlSerializer also needs this
        ''' constructor.
        ''' </summary>
        Public Sub New()

        End Sub

        Public Sub New(ByVal Color As Windows.Media.Color)
            WindowsMediaColor = Color
        End Sub

        ''' <summary>
        ''' A Nothing colour arrives here as Colors.Transparent through FromSystemColor.
        ''' </summary>
        Public Sub New(ByVal Color As Nullable(Of System.Drawing.Color))
            WindowsMediaColor = FromSystemColor(Color)

        End Sub
        Public Shared Function FromColor(ByVal Color As Windows.Media.Color) As clsColor
            Return New clsColor(Color)
        End Function

        Public Shared Function FromColor(ByVal Color As Nullable(Of System.Drawing.Color)) As clsColor
            Return New clsColor(FromSystemColor(Color))
        End Function
        ''' <summary>
        ''' The conversion maps channel by channel. A missing value gives Colors.Transparent instead
        ''' of throwing.
        ''' </summary>
        Public Shared Function FromSystemColor(Color As Nullable(Of System.Drawing.Color)) As Windows.Media.Color
            If Color.HasValue Then
                Return Windows.Media.Color.FromArgb(Color.Value.A, Color.Value.R, Color.Value.G, Color.Value.B)
            Else
                Return Windows.Media.Colors.Transparent
            End If
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsColor(WindowsMediaColor)
        End Function
    End Class

    Public Class clsColorShema
        Implements ICloneable

        Public Property ColorListBackground As New List(Of clsColor)
        Public Property ColorListForeground As New List(Of clsColor)
        ''' <summary>
        ''' _ColorsPending is cleared first, so later reads of Background or Foreground do not
        ''' rebuild the brushes again and overwrite what this call or a setter assigned.
        ''' </summary>
        Public Sub SetColors(ByVal ColorListBackground As List(Of clsColor), ByVal ColorListForeground As List(Of clsColor))
            _ColorsPending = False
            Dim GradientBrush As New Windows.Media.LinearGradientBrush
            ' StartPoint (0.5,1) and EndPoint (0.5,0) are relative coordinates, so the gradient
            ' runs from bottom to top and the first list colour sits at the bottom.
            GradientBrush.StartPoint = New Windows.Point(0.5, 1)
            GradientBrush.EndPoint = New Windows.Point(0.5, 0)

            ' The caller's list is stored by reference, not copied. Changing that list later
            ' alters ColorListBackground but does not rebuild the brushes.
            Me.ColorListBackground = ColorListBackground
            If ColorListBackground IsNot Nothing AndAlso ColorListBackground.Count > 0 Then
                ' The list colours share offsets 0 to 0.8 evenly, and the base colour sits at 0.8.
                ' With 3 colours, div is about 0.2667, so the stops fall at 0, 0.27 and 0.53 after
                ' rounding to two places. With 1 colour, the only list stop is at 0.
                Dim div As Decimal = 0.8 / CDec(ColorListBackground.Count)
                For index = 0 To ColorListBackground.Count - 1
                    ' A Nothing entry becomes a transparent stop rather than causing an error.
                    Dim _col As Windows.Media.Color = If(ColorListBackground(index) Is Nothing, Windows.Media.Colors.Transparent, ColorListBackground(index).WindowsMediaColor)
                    GradientBrush.GradientStops.Add(New Windows.Media.GradientStop(_col, Math.Round(CDec(index) * div, 2, MidpointRounding.AwayFromZero)))
                Next
            Else
                ' For a Nothing or empty list, the only stop added here is the NoColor default at
                ' 0, and only if that default is set.
                If Default_BackgroundColor_NoColor.HasValue Then GradientBrush.GradientStops.Add(New Windows.Media.GradientStop(Default_BackgroundColor_NoColor.Value, 0))
            End If
            ' Both branches get the base colour at 0.8, so the top fifth of the area shows the
            ' base colour unchanged.
            If Default_BackgroundColor_BaseColor.HasValue Then GradientBrush.GradientStops.Add(New Windows.Media.GradientStop(Default_BackgroundColor_BaseColor.Value, 0.8))
            _Background = GradientBrush

            Me.ColorListForeground = ColorListForeground
            ' Only the first entry is used, and only if its alpha is nonzero. A fully transparent
            ' first colour falls back to the default foreground.
            If ColorListForeground IsNot Nothing AndAlso ColorListForeground.Count > 0 AndAlso ColorListForeground(0) IsNot Nothing AndAlso ColorListForeground(0).Alpha <> 0 Then
                _Foreground = New Windows.Media.SolidColorBrush(ColorListForeground(0).WindowsMediaColor)
            Else
                ' If the default foreground is Nothing as well, _Foreground keeps its previous
                ' brush, which is Nothing on the first call.
                If Default_ForegroundColor_BaseColor.HasValue Then _Foreground = New Windows.Media.SolidColorBrush(Default_ForegroundColor_BaseColor.Value)
            End If
        End Sub

        ''' <summary>
        ''' These initializers run before each constructor body, so the SetColors calls in the
        ''' constructors already see the defaults. Changing a default later has no effect until
        ''' SetColors runs again.
        ''' </summary>
        Public Property Default_BackgroundColor_NoColor As Nullable(Of Windows.Media.Color) = Windows.Media.Colors.LightGray
        Public Property Default_BackgroundColor_BaseColor As Nullable(Of Windows.Media.Color) = Windows.Media.Colors.White
        Public Property Default_ForegroundColor_BaseColor As Nullable(Of Windows.Media.Color) = Windows.Media.Colors.Black

        Public Sub New()
            SetColors(New List(Of clsColor), New List(Of clsColor))
            ' The lists may still be filled after construction (XmlSerializer), so the brushes are
            ' rebuilt from them on first read.
            _ColorsPending = True
        End Sub

        Public Sub New(ByVal ColorListBackground As List(Of clsColor), ByVal ColorListForeground As List(Of clsColor))
            SetColors(ColorListBackground, ColorListForeground)
        End Sub

        ''' <summary>
        ''' Each System.Drawing colour is wrapped in a clsColor, and Nothing entries become
        ''' transparent. A Nothing or empty list becomes a new empty list, so SetColors always
        ''' receives non-Nothing lists here.
        ''' </summary>
        Public Sub New(ByVal ColorListBackground As List(Of Nullable(Of System.Drawing.Color)), ByVal ColorListForeground As List(Of Nullable(Of System.Drawing.Color)))

            Dim _ColorListBackground As New List(Of clsColor)
            Dim _ColorListForeground As New List(Of clsColor)

            If ColorListBackground IsNot Nothing AndAlso ColorListBackground.Count > 0 Then
                _ColorListBackground = ColorListBackground.Select(Function(obj) New clsColor(obj)).ToList
            End If
            If ColorListForeground IsNot Nothing AndAlso ColorListForeground.Count > 0 Then
                _ColorListForeground = ColorListForeground.Select(Function(obj) New clsColor(obj)).ToList
            End If
            SetColors(_ColorListBackground, _ColorListForeground)

        End Sub

        ''' <summary>
        ''' _Background and _Foreground cache the brushes derived from the lists.
        ''' _Background_LinearGradientBrush is a separate cache that is built lazily, and SetColors
        ''' never refreshes it.
        ''' </summary>
        Private _Background As Windows.Media.Brush
        Private _Foreground As Windows.Media.Brush
        Private _Background_LinearGradientBrush As Windows.Media.LinearGradientBrush
        Private _ColorsPending As Boolean

        ''' <summary>
        ''' The new instance starts pending, and SetColors then clears the flag and builds its
        ''' brushes. The clone receives the same list objects as this instance, so both share their
        ''' colour lists. Brushes that were assigned through the setters are not carried over.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim NewColorSchema As New clsColorShema
            With NewColorSchema
                .SetColors(Me.ColorListBackground, Me.ColorListForeground)
            End With
            Return NewColorSchema
        End Function

        <Xml.Serialization.XmlIgnore()>
        <Xml.Serialization.SoapIgnore()>
        Public Property Background As Windows.Media.Brush
            Get
                ' A deserialized instance builds its brushes here, on the first read after its
                ' lists were filled.
                If _ColorsPending Then SetColors(ColorListBackground, ColorListForeground)
                Return _Background
            End Get
            Set(ByVal value As Windows.Media.Brush)
                ' The pending rebuild runs before the assignment, so it cannot later overwrite the
                ' brush set here.
                If _ColorsPending Then SetColors(ColorListBackground, ColorListForeground)
                _Background = value
            End Set
        End Property

        <Xml.Serialization.XmlIgnore()>
        <Xml.Serialization.SoapIgnore()>
        Public Property Foreground As Windows.Media.Brush
            Get
                If _ColorsPending Then SetColors(ColorListBackground, ColorListForeground)
                Return _Foreground
            End Get
            Set(ByVal value As Windows.Media.Brush)
                If _ColorsPending Then SetColors(ColorListBackground, ColorListForeground)
                _Foreground = value
            End Set
        End Property

        <Xml.Serialization.XmlIgnore()>
        <Xml.Serialization.SoapIgnore()>
        Public ReadOnly Property Background_LinearGradientBrush As Windows.Media.LinearGradientBrush
            Get
                ' The gradient is built once, using the same stop layout as SetColors. Later
                ' SetColors calls or list changes do not affect it.
                If _Background_LinearGradientBrush Is Nothing Then
                    Dim GradientBrush As New Windows.Media.LinearGradientBrush
                    GradientBrush.StartPoint = New Windows.Point(0.5, 1)
                    GradientBrush.EndPoint = New Windows.Point(0.5, 0)

                    ColorListBackground = ColorListBackground
                    If ColorListBackground IsNot Nothing AndAlso ColorListBackground.Count > 0 Then
                        Dim div As Decimal = 0.8 / CDec(ColorListBackground.Count)
                        For index = 0 To ColorListBackground.Count - 1
                            Dim _col As Windows.Media.Color = If(ColorListBackground(index) Is Nothing, Windows.Media.Colors.Transparent, ColorListBackground(index).WindowsMediaColor)
                            GradientBrush.GradientStops.Add(New Windows.Media.GradientStop(_col, Math.Round(CDec(index) * div, 2, MidpointRounding.AwayFromZero)))
                        Next
                    Else
                        If Default_BackgroundColor_NoColor.HasValue Then GradientBrush.GradientStops.Add(New Windows.Media.GradientStop(Default_BackgroundColor_NoColor.Value, 0))
                    End If
                    If Default_BackgroundColor_BaseColor.HasValue Then GradientBrush.GradientStops.Add(New Windows.Media.GradientStop(Default_BackgroundColor_BaseColor.Value, 0.8))

                    _Background_LinearGradientBrush = GradientBrush
                End If
                Return _Background_LinearGradientBrush
            End Get

        End Property

    End Class

End Namespace
