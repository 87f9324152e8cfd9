' Links a color and an Index to a range whose start and end may each be Nothing. The color is
' stored as four separate byte channels. The Color property builds a WPF color from those channels
' and splits an assigned color back into them, so XML serialization writes only the bytes. Clone
' copies the channels, both range ends and Index into a new instance.
Imports System.Xml.Serialization
Imports System.Windows.Media

Namespace Statistic

    <Serializable()>
    Public Class clsRangeDisplayValue
        Implements ICloneable

        Public Sub New()

        End Sub
        Public Sub New(Color As System.Windows.Media.Color, StartRange As System.Nullable(Of Double), EndRange As System.Nullable(Of Double))

            ' This assignment goes through the Color setter, which stores the color's four
            ' channels.
            Me.Color = Color
            Me.StartRange = StartRange
            Me.EndRange = EndRange
        End Sub
        Public Sub New(Alpha As Byte, Red As Byte, Green As Byte, Blue As Byte, StartRange As System.Nullable(Of Double), EndRange As System.Nullable(Of Double))

            Me.Alpha = Alpha
            Me.Red = Red
            Me.Green = Green
            Me.Blue = Blue
            Me.StartRange = StartRange
            Me.EndRange = EndRange

        End Sub

        Public Property Alpha As Byte
        Public Property Red As Byte
        Public Property Green As Byte
        Public Property Blue As Byte

        Public Property Index As Integer

        ''' <summary>
        ''' Left out of the XML because its value is fully derived from Alpha, Red, Green and Blue,
        ''' and those four values are enough to restore it.
        ''' </summary>
        <XmlIgnore()>
        Public Property Color As System.Windows.Media.Color
            Get
                Return System.Windows.Media.Color.FromArgb(Me.Alpha, Me.Red, Me.Green, Me.Blue)
            End Get
            Set(value As System.Windows.Media.Color)
                Me.Alpha = value.A
                Me.Red = value.R
                Me.Green = value.G
                Me.Blue = value.B
            End Set
        End Property

        Public Property StartRange As System.Nullable(Of Double)
        Public Property EndRange As System.Nullable(Of Double)

        ''' <summary>
        ''' The channels are copied directly rather than through Color, which gives the same result.
        ''' Index is carried over even though no constructor sets it.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objNew As New clsRangeDisplayValue
            objNew.Alpha = Me.Alpha
            objNew.Blue = Me.Blue
            objNew.Green = Me.Green
            objNew.Red = Me.Red

            objNew.StartRange = Me.StartRange
            objNew.EndRange = Me.EndRange
            objNew.Index = Me.Index
            Return objNew
        End Function
    End Class
End Namespace
