' A ProgressBar that, when ShowPercentageValue is on, keeps a lazily created Label and updates it
' with the percentage on each value change. The Label is dropped when the option is off.
Imports System.Windows
Imports System.Windows.Controls

Public Class CSProgressBar
    Inherits ProgressBar

    Private lblPercent As Label


    Public Sub New()
        MyBase.New()

    End Sub

    Private _ShowPercentageValue As Boolean
    Public Property ShowPercentageValue As Boolean
        Get
            Return _ShowPercentageValue
        End Get
        Set(value As Boolean)
            If Object.Equals(value, _ShowPercentageValue) Then Return
            _ShowPercentageValue = value
        End Set
    End Property

    ''' <summary>
    ''' This runs only on Value changes, so toggling ShowPercentageValue takes effect at the next
    ''' change. Content becomes the raw Double, for example 37.5, without formatting.
    ''' </summary>
    Private Sub CSProgressBar_ValueChanged(sender As Object, e As RoutedPropertyChangedEventArgs(Of Double)) Handles MyBase.ValueChanged
        If ShowPercentageValue Then
            If lblPercent Is Nothing Then
                lblPercent = New Label
            End If

            lblPercent.Content = Percent(Value, Maximum)

        Else
            If lblPercent IsNot Nothing Then
                lblPercent = Nothing
            End If

        End If
    End Sub

    ''' <summary>
    ''' Example: 30 of 120 gives 25. Results are not clamped, so 150 of 100 gives 150.
    ''' </summary>
    Public Shared Function Percent(CurrentValue As Double, MaxValue As Double) As Double
        ' A zero or negative maximum returns 0 instead of dividing by zero or producing a negative
        ' ratio.
        If MaxValue > 0 Then
            Return CurrentValue * 100 / MaxValue
        End If

        Return 0
    End Function

End Class
