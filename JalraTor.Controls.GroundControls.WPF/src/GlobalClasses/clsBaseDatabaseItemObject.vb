' Gives item objects a Long key and a display string as dependency properties registered on this
' class, so derived types inherit both, and routes both setters through the inherited _SetValue.
Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses
Imports System.Windows

Namespace GlobalClasses
Public Class clsBaseDatabaseItemObject
    Inherits clsBaseDependencyObject


    Public Property IdKey As Long
        Get
            Return Me.GetValue(IdKeyProperty)
        End Get
        Set(value As Long)
            ' The property name is passed as a literal rather than taken from the caller, so it
            ' must be kept in step if the property is renamed.
            Me._SetValue(IdKeyProperty, value, "IdKey", Nothing)
        End Set
    End Property
    Public Shared Property IdKeyProperty As DependencyProperty = DependencyProperty.Register(NameOf(IdKey), GetType(Long), GetType(clsBaseDatabaseItemObject))


    Public Property DisplayText As String
        Get
            Return Me.GetValue(DisplayTextProperty)
        End Get
        Set(value As String)
            Me._SetValue(DisplayTextProperty, value, "DisplayText", Nothing)
        End Set
    End Property
    Public Shared Property DisplayTextProperty As DependencyProperty = DependencyProperty.Register(NameOf(DisplayText), GetType(String), GetType(clsBaseDatabaseItemObject))

End Class
End Namespace
