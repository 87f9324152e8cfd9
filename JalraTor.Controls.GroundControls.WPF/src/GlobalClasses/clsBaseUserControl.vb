' Gives a UserControl-derived class change notification for its properties: _SetValue writes a
' dependency property, and SetProperty writes a plain field passed ByRef. Each compares the old
' and new values with EqualityComparer and returns False without side effects when they match.
' Otherwise it stores the value, runs the optional onChanged callback and raises PropertyChanged
' with the caller's member name. Calls must come from the control's own thread, since nothing here
' marshals.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Namespace GlobalClasses
    Public Class clsBaseUserControl
        Inherits System.Windows.Controls.UserControl
        Implements INotifyPropertyChanged

#Region "Base class for setting properties"

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Function _SetValue(Of T)(ByRef backingStore As System.Windows.DependencyProperty, ByVal value As T,
                               <CallerMemberName> Optional ByVal propertyName As String = "", Optional ByVal onChanged As Action = Nothing) As Boolean

            If Not backingStore Is Nothing Then

                Dim fTemp As T = CType(Me.GetValue(backingStore), T)
                If EqualityComparer(Of T).Default.Equals(fTemp, value) Then Return False

                Me.SetValue(backingStore, value)

                If onChanged Is Nothing Then
                Else
                    onChanged()
                End If

                OnNotifyPropertyChangedChanged(propertyName)

                Return True

            Else
                Return False

            End If


        End Function

        Protected Overloads Function SetProperty(Of T)(ByRef backingStore As T, ByVal value As T,
                                   <CallerMemberName> Optional ByVal propertyName As String = "", Optional ByVal onChanged As Action = Nothing) As Boolean

            If EqualityComparer(Of T).Default.Equals(backingStore, value) Then Return False

            backingStore = value

            If onChanged Is Nothing Then
            Else
                onChanged()
            End If

            OnNotifyPropertyChangedChanged(propertyName)

            Return True

        End Function

        ''' <summary>
        ''' The event carries the name supplied by CallerMemberName, so a property setter needs no
        ''' string literal.
        ''' </summary>
        Protected Sub OnNotifyPropertyChangedChanged(<CallerMemberName> Optional ByVal propertyName As String = "")
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class
End Namespace
