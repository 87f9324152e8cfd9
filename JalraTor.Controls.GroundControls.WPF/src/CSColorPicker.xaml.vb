' A user control that wraps a Picker held in its DataContext and keeps its own Color dependency
' property in step with that Picker's Color in both directions. Setting Color here pushes the
' value to the Picker twice over: once through the setter's callback and once through the
' ColorChanged metadata callback, which also covers bindings and styles. In the other direction, a
' PropertyChanged notification named Color from the Picker copies the Picker's value back. The
' constructor makes sure a Picker exists and subscribes to it, so it must run before either path
' works.
Imports System.Windows
Imports System.Windows.Media

Partial Public Class CSColorPicker
    Inherits GlobalClasses.clsBaseUserControl

#Region "Public Properties"
    Public Property Picker As Picker
        Get
            ' Returns Nothing whenever the DataContext holds anything other than a Picker, so
            ' every caller checks for Nothing before using it.
            If Me.DataContext IsNot Nothing AndAlso TypeOf Me.DataContext Is Picker Then
                Return CType(Me.DataContext, Picker)
            End If
            Return Nothing
        End Get
        Set(value As Picker)
            Me.DataContext = value
        End Set
    End Property

    Public Property Color As Color
        Get
            Return GetValue(ColorProperty)
        End Get
        Set(value As Color)
            Me._SetValue(ColorProperty, value, NameOf(Color),
            Sub()
                If Me.Picker IsNot Nothing Then
                    Me.Picker.SetValue(JalraTor.Controls.GroundControls.WPF.Picker.ColorProperty, value)
                End If
            End Sub)
        End Set
    End Property
    Public Shared Property ColorProperty As DependencyProperty = DependencyProperty.Register(NameOf(Color), GetType(Color), GetType(CSColorPicker), New PropertyMetadata(AddressOf ColorChanged))
#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Runs for every change of ColorProperty, including binding updates that bypass the CLR
    ''' setter, and forwards the new value to the Picker.
    ''' </summary>
    Private Shared Sub ColorChanged(sender As DependencyObject, e As DependencyPropertyChangedEventArgs)
        If sender IsNot Nothing AndAlso TypeOf sender Is CSColorPicker Then
            Dim ChangedColorPicker As CSColorPicker = CType(sender, CSColorPicker)
            If ChangedColorPicker.Picker IsNot Nothing Then
                ChangedColorPicker.Picker.Color = e.NewValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handler reads Me.Picker at the time of the event, which is the current DataContext,
    ''' while the subscription was made on the Picker present when the constructor ran.
    ''' </summary>
    Private Sub SubPropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs)
        If e.PropertyName = NameOf(Color) Then
            Me.Color = Me.Picker.Color
        End If
    End Sub
#End Region

#Region "Constructor"
    Public Sub New()
        InitializeComponent()
        ' A Picker is created only when the DataContext does not already hold one after
        ' InitializeComponent.
        If Me.Picker Is Nothing Then
            Me.Picker = New Picker
        End If
        If Me.Picker IsNot Nothing Then
            AddHandler Me.Picker.PropertyChanged, AddressOf SubPropertyChanged
        End If
    End Sub
#End Region


End Class
