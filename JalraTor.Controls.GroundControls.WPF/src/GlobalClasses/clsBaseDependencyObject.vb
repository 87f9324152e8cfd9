' Provides a DependencyObject base whose derived classes keep values either in dependency
' properties or in plain fields, and announce each real change through INotifyPropertyChanged. The
' instance _GetValueByInvoke and _SetValueByInvoke check the object's dispatcher. When called from
' another thread they rerun themselves there, so the actual read or write happens on the owning
' thread. The setter path ends in _SetValue. _SetValue and SetProperty follow one pattern: compare
' with EqualityComparer, store the value, run the optional onChanged callback, then raise
' PropertyChanged. The shared overloads do the same for any DependencyObject but raise no event.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Windows

Namespace GlobalClasses
    ''' <summary>
    ''' Base class for setting property
    ''' </summary>
    Public Class clsBaseDependencyObject
        Inherits System.Windows.DependencyObject
        Implements INotifyPropertyChanged

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Returns the raw boxed value, so callers cast it to the property's type themselves.
        ''' </summary>
        Protected Function _GetValueByInvoke(ByRef backingStore As System.Windows.DependencyProperty) As Object

            Dim fObject As Object = Nothing

            If Me.Dispatcher.CheckAccess() = False Then

                ' The ByRef parameter is copied into a local because Visual Basic lambdas cannot
                ' capture ByRef parameters. Dispatcher.Invoke is synchronous, so fObject is filled
                ' before the method returns.
                Dim fBackingStore As System.Windows.DependencyProperty = backingStore
                ' The recursive call runs on the dispatcher thread, where CheckAccess is true, so
                ' it takes the Else branch and recurses only once.
                Me.Dispatcher.Invoke(Sub() fObject = _GetValueByInvoke(fBackingStore))

            Else
                fObject = Me.GetValue(backingStore)
            End If

            Return fObject

        End Function

        ''' <summary>
        ''' Passes on the result of _SetValue, so False means the value was equal or the property
        ''' was Nothing. propertyName is captured here from the calling property and forwarded, so
        ''' the event names that property rather than this method.
        ''' </summary>
        Protected Function _SetValueByInvoke(Of T)(ByRef backingStore As System.Windows.DependencyProperty, ByVal value As T,
                               <CallerMemberName> Optional ByVal propertyName As String = "", Optional ByVal onChanged As Action = Nothing) As Boolean

            Dim fSet As Boolean

            If Me.Dispatcher.CheckAccess() = False Then

                Dim fBackingStore As System.Windows.DependencyProperty = backingStore
                Me.Dispatcher.Invoke(Sub() fSet = _SetValueByInvoke(fBackingStore, value, propertyName, onChanged))

            Else
                fSet = _SetValue(backingStore, value, propertyName, onChanged)
            End If

            Return fSet

        End Function

#Region "Base class for setting properties"

        Protected Function _SetValue(Of T)(ByRef backingStore As System.Windows.DependencyProperty, ByVal value As T,
                               <CallerMemberName> Optional ByVal propertyName As String = "", Optional ByVal onChanged As Action = Nothing) As Boolean

            ' A Nothing property is ignored and reported as not set, and no event is raised.
            If Not backingStore Is Nothing Then

                Dim fTemp As T = CType(Me.GetValue(backingStore), T)
                ' An equal value ends here with no write, no callback and no event. For example,
                ' setting a property that already holds True to True returns False.
                If EqualityComparer(Of T).Default.Equals(fTemp, value) Then Return False

                Me.SetValue(backingStore, value)

                ' onChanged runs after the new value is stored and before PropertyChanged, so
                ' event handlers see any state the callback updates.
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

        ''' <summary>
        ''' Marshals to the application's dispatcher rather than Obj's own dispatcher. With no
        ''' running Application, the read happens on the calling thread.
        ''' </summary>
        Public Shared Function _GetValueByInvoke(ByVal Obj As DependencyObject, ByRef backingStore As System.Windows.DependencyProperty) As Object

            Dim fObject As Object = Nothing

            If Not System.Windows.Application.Current Is Nothing AndAlso
                Not System.Windows.Application.Current.Dispatcher Is Nothing AndAlso
                Not System.Windows.Application.Current.Dispatcher.CheckAccess() Then

                Dim fBackingStore As System.Windows.DependencyProperty = backingStore
                System.Windows.Application.Current.Dispatcher.Invoke(Sub() fObject = _GetValueByInvoke(Obj, fBackingStore))

            Else

                fObject = Obj.GetValue(backingStore)

            End If

            Return fObject

        End Function

        ''' <summary>
        ''' Uses the same compare-then-set rule as the instance _SetValue. As a shared method it has
        ''' no instance to raise PropertyChanged on, so only onChanged reports the change.
        ''' </summary>
        Public Shared Function _SetValue(Of T)(ByVal Obj As DependencyObject, ByRef backingStore As System.Windows.DependencyProperty, ByVal value As T,
                               <CallerMemberName> Optional ByVal propertyName As String = "", Optional ByVal onChanged As Action = Nothing) As Boolean

            If Not Obj Is Nothing AndAlso Not backingStore Is Nothing Then

                Dim fTemp As T = CType(Obj.GetValue(backingStore), T)
                If EqualityComparer(Of T).Default.Equals(fTemp, value) Then Return False

                Obj.SetValue(backingStore, value)

                If onChanged Is Nothing Then
                Else
                    onChanged()
                End If

                Return True

            Else
                Return False

            End If


        End Function

        ''' <summary>
        ''' For values kept in ordinary fields, the field is passed ByRef, so the assignment updates
        ''' the caller's field directly before onChanged and the event run.
        ''' </summary>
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
        ''' CallerMemberName lets a property setter call this without an argument and still raise
        ''' the event with its own name.
        ''' </summary>
        Protected Sub OnNotifyPropertyChangedChanged(<CallerMemberName> Optional ByVal propertyName As String = "")
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

#End Region

    End Class
End Namespace
