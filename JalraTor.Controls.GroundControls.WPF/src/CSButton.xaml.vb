' Extends the WPF Button with dependency properties for an art style, a record count, text, a
' tooltip and language settings, and mirrors them into a CSButtonDataContext object that the
' button finds as a resource keyed "dat". Property setters go through _SetValue, which stores the
' value, lets WPF run any registered change callback, and then raises PropertyChanged. The shared
' Property_Changed callback pushes every mirrored value into that resource object at once, not
' just the value that changed.
Imports JalraTor.Controls.GroundControls.WPF.ViewController
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup
Imports System.Windows.Media.Animation
Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Partial Public Class CSButton
    Inherits Button
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Returns False and changes nothing when the descriptor is Nothing or the new value equals the
    ''' current one under the default comparer; otherwise it stores the value, runs onChanged,
    ''' raises PropertyChanged with the caller's member name and returns True.
    ''' </summary>
    Protected Function _SetValue(Of T)(ByRef backingStore As DependencyProperty, value As T, <CallerMemberName> Optional propertyName As String = "", Optional onChanged As Action = Nothing) As Boolean
        If backingStore Is Nothing Then Return False
        Dim current As T = Me.GetValue(backingStore)
        If EqualityComparer(Of T).[Default].Equals(current, value) Then Return False

        ' SetValue runs a registered PropertyChangedCallback synchronously, so for Text,
        ' ExistingRecords and CsLanguage the data context is already updated before onChanged and
        ' the PropertyChanged event run.
        Me.SetValue(backingStore, value)
        If onChanged Is Nothing Then
        Else
            onChanged.Invoke()
        End If
        OnNotifyPropertyChangedChanged(propertyName)
        Return True
    End Function
    ''' <summary>
    ''' Same flow as _SetValue, but for an ordinary field passed ByRef: setting an Integer field
    ''' that holds 5 to 5 returns False with no event, while setting it to 6 writes the field and
    ''' notifies.
    ''' </summary>
    Protected Function SetProperty(Of T)(ByRef backingStore As T, value As T, <CallerMemberName> Optional propertyName As String = "", Optional onChanged As Action = Nothing) As Boolean
        If EqualityComparer(Of T).[Default].Equals(backingStore, value) Then Return False

        backingStore = value
        If onChanged Is Nothing Then
        Else
            onChanged.Invoke()
        End If
        OnNotifyPropertyChangedChanged(propertyName)
        Return True
    End Function
    ''' <summary>
    ''' Because the name defaults to the caller, calling this from a property setter with no
    ''' argument reports that property's name.
    ''' </summary>
    Protected Sub OnNotifyPropertyChangedChanged(<CallerMemberName> Optional propertyName As String = "")
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
    Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Looked up on every access and not cached: TryFindResource searches this element's resources,
    ''' then its ancestors' and the application's, and the result is Nothing when nothing keyed
    ''' "dat" exists or it is not a CSButtonDataContext.
    ''' </summary>
    Public ReadOnly Property CSButtonDataContext As CSButtonDataContext
        Get
            Dim ButtonDataContext As CSButtonDataContext = Nothing

            Dim FoundResource As Object = TryFindResource("dat")
            If FoundResource IsNot Nothing AndAlso TypeOf FoundResource Is CSButtonDataContext Then
                ButtonDataContext = FoundResource
            End If
            ' Assigning to the property name inside Get sets the getter's return value.
            CSButtonDataContext = ButtonDataContext

        End Get
    End Property

#Region "ButtonArt"
    <Category("JalraTor")>
    Public Property ButtonArt() As enumButtonArt
        Get
            Return GetValue(ButtonArtProperty)
        End Get
        Set(ByVal value As enumButtonArt)
            Me._SetValue(ButtonArtProperty, value)
        End Set
    End Property
    Public Shared Property ButtonArtProperty As DependencyProperty = DependencyProperty.Register(NameOf(ButtonArt), GetType(enumButtonArt), GetType(JalraTor.Controls.GroundControls.WPF.CSButton))
#End Region

#Region "ButtonOptionActiveClick"
    <Category("JalraTor")>
    Public Property ButtonOptionActiveClick() As Boolean
        Get
            Return GetValue(ButtonOptionActiveClickProperty)
        End Get
        Set(ByVal value As Boolean)
            Me._SetValue(ButtonOptionActiveClickProperty, value)
        End Set
    End Property
    Public Shared Property ButtonOptionActiveClickProperty As DependencyProperty = DependencyProperty.Register(NameOf(ButtonOptionActiveClick), GetType(Boolean), GetType(CSButton))
#End Region

    ''' <summary>
    ''' ExistingRecords, Text and CsLanguage are the only properties registered with
    ''' Property_Changed, so a change to any other mirrored property reaches the data context only
    ''' when one of these three changes later.
    ''' </summary>
    Public Shared ReadOnly ExistingRecordsProperty As DependencyProperty = DependencyProperty.Register(NameOf(ExistingRecords), GetType(Long), GetType(CSButton), New PropertyMetadata(AddressOf Property_Changed))
    <Category("JalraTor")>
    Public Property ExistingRecords As Long
        Get
            Return GetValue(ExistingRecordsProperty)
        End Get
        Set(value As Long)
            Me._SetValue(ExistingRecordsProperty, value)
        End Set
    End Property

#Region "Text"
    Public Shared ReadOnly TextProperty As DependencyProperty = DependencyProperty.Register(NameOf(Text), GetType(String), GetType(CSButton), New PropertyMetadata(Nothing, AddressOf Property_Changed))
    <Category("JalraTor")>
    Public Property Text As String
        Get
            Return Me.GetValue(TextProperty)
        End Get
        Set(value As String)
            Me._SetValue(TextProperty, value)
        End Set
    End Property
#End Region

#Region "CSToolTip"
    Public Shared ReadOnly CsToolTipProperty As DependencyProperty = DependencyProperty.Register(NameOf(CsToolTip), GetType(String), GetType(CSButton), New PropertyMetadata(Nothing))
    Public Property CsToolTip As String
        Get
            Return Me.GetValue(CsToolTipProperty)
        End Get
        Set(value As String)
            Me._SetValue(CsToolTipProperty, value)
        End Set
    End Property
#End Region

#Region "CsLanguage"
    Public Shared ReadOnly CsLanguageProperty As DependencyProperty = DependencyProperty.Register(NameOf(CsLanguage), GetType(JalraTor.Language.TextType), GetType(CSButton), New PropertyMetadata(Nothing, AddressOf Property_Changed))
    <Category("JalraTor")>
    <ConstructorArgument("CsLanguage")>
    Public Property CsLanguage As JalraTor.Language.TextType
        Get
            Return Me.GetValue(CsLanguageProperty)
        End Get
        Set(value As JalraTor.Language.TextType)
            Me._SetValue(CsLanguageProperty, value)
        End Set
    End Property
#End Region

    ''' <summary>
    ''' WPF calls this whenever a callback-registered property changes, whether through the CLR
    ''' setter, a binding, a style or XAML; values set by those other routes bypass _SetValue and
    ''' raise no PropertyChanged event, but they are still mirrored here.
    ''' </summary>
    Private Shared Sub Property_Changed(d As DependencyObject, e As DependencyPropertyChangedEventArgs)
        If TypeOf d Is CSButton Then
            Dim ChangedButton As CSButton = CType(d, CSButton)

            Dim ButtonDataContext As CSButtonDataContext = ChangedButton.CSButtonDataContext
            ' When no matching resource is found, nothing is copied until a later callback finds
            ' one.
            If ButtonDataContext Is Nothing Then
                Exit Sub
            Else
                ' Copies all eight values no matter which property triggered the callback, so the
                ' resource object holds a full snapshot of the button's current settings.
                ButtonDataContext.ButtonArt = ChangedButton.ButtonArt
                ButtonDataContext.ExistingRecords = ChangedButton.ExistingRecords
                ButtonDataContext.ButtonOptionActiveClick = ChangedButton.ButtonOptionActiveClick
                ButtonDataContext.Text = ChangedButton.Text
                ButtonDataContext.ExistingRecordsShow = ChangedButton.ExistingRecordsShow

                ButtonDataContext.CsToolTip = ChangedButton.CsToolTip

                ButtonDataContext.CsLanguage = ChangedButton.CsLanguage
                ButtonDataContext.LanguageAlternative = ChangedButton.LanguageAlternative

            End If


        End If

    End Sub

#Region "LanguageAlternative"
    <Category("JalraTor")>
    Public Property LanguageAlternative() As Boolean
        Get
            Return Me.GetValue(LanguageAlternativeProperty)
        End Get
        Set(value As Boolean)
            Me._SetValue(LanguageAlternativeProperty, value)
        End Set
    End Property
    Public Shared ReadOnly LanguageAlternativeProperty As DependencyProperty = DependencyProperty.Register(NameOf(LanguageAlternative), GetType(Boolean), GetType(CSButton))
#End Region

#Region "ExistingRecordsShow"
    <Category("JalraTor")>
    Public Property ExistingRecordsShow() As Boolean
        Get
            Return Me.GetValue(ExistingRecordsShowProperty)
        End Get
        Set(value As Boolean)
            Me._SetValue(ExistingRecordsShowProperty, value)
        End Set
    End Property
    Public Shared Property ExistingRecordsShowProperty As DependencyProperty = DependencyProperty.Register(NameOf(ExistingRecordsShow), GetType(Boolean), GetType(CSButton))
#End Region

End Class
