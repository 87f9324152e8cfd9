' Holds a display text and a three-state Boolean value as dependency properties, both registered
' in the shared constructor. The setters go through the inherited _SetValue, so an assignment that
' changes the value also raises PropertyChanged with the property's name, while an equal value is
' ignored.
Option Strict On
Option Explicit On

Namespace GlobalClasses
    Public Class clsBaseItemObjectNullableBoolean
        Inherits clsBaseDependencyObject

        Public Property DisplayText As String
            Get
                Return CStr(Me.GetValue(DisplayTextProperty))
            End Get
            Set(value As String)
                _SetValue(DisplayTextProperty, value)
            End Set
        End Property

        Public Shared Property DisplayTextProperty As System.Windows.DependencyProperty

        Public Property Value As Nullable(Of Boolean)
            Get
                ' CType turns a stored null into a Nullable without a value, which is the third
                ' state besides True and False and also the default for this registration.
                Return CType(Me.GetValue(ValueProperty), Nullable(Of Boolean))
            End Get
            Set(value As Nullable(Of Boolean))
                _SetValue(ValueProperty, value)
            End Set
        End Property

        Public Shared Property ValueProperty As System.Windows.DependencyProperty

        ''' <summary>
        ''' Registers both properties before any instance is used, so the setters never hand
        ''' _SetValue a Nothing property, which it would skip without storing anything.
        ''' </summary>
        Shared Sub New()

            DisplayTextProperty = System.Windows.DependencyProperty.Register("DisplayText", GetType(String), GetType(clsBaseItemObjectNullableBoolean))

            ValueProperty = System.Windows.DependencyProperty.Register("Value", GetType(Nullable(Of Boolean)), GetType(clsBaseItemObjectNullableBoolean))

        End Sub

    End Class
End Namespace
