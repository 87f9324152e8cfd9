' User control that shows a small overlay symbol with a text, such as a count, that defaults to 1.
' Setting OverlayIconType looks up a style key, where only Notification maps to one, and hands it
' to mdlCSStyle.GetStyle. Setting OverlayIconText raises PropertyChanging and PropertyChanged so
' that XAML bound to it refreshes. This works because the constructor makes the control its own
' DataContext.
Imports System.Windows.Controls
Imports JalraTor.Controls.GroundControls.WPF.Style

Public Class CSOverlayIcon
  Inherits UserControl
  Implements System.ComponentModel.INotifyPropertyChanged, System.ComponentModel.INotifyPropertyChanging

  ''' <summary>
  ''' Art des Symbols
  ''' </summary>
  Public Property OverlayIconType As enumOverlayIconType
    Get
      Return _OverlayIconType
    End Get
    Set(value As enumOverlayIconType)
      If Not Equals(value, _OverlayIconType) Then
        _OverlayIconType = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  Private _OverlayIconType As enumOverlayIconType = enumOverlayIconType.None

  Protected Sub SetCsStyle()
    Dim strStyleKey As String = Nothing

    ' Any type other than Notification, including the default None, passes a Nothing key.
    Select Case OverlayIconType
      Case enumOverlayIconType.Notification
        strStyleKey = "Button_Notification"
    End Select

    mdlCSStyle.GetStyle(Of CSOverlayIcon)(strStyleKey, Me)

  End Sub

  Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
  Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

  Private _OverlayIconText As String = "1"

  Public Property OverlayIconText As String
    Get
      Return _OverlayIconText
    End Get
    Set(value As String)
      ' String.Equals compares ordinally and accepts Nothing on either side; events fire only on a
      ' real change, with Changing raised before the assignment and Changed after it.
      If Not String.Equals(_OverlayIconText, value) Then
        RaiseEvent PropertyChanging(Me, New System.ComponentModel.PropertyChangingEventArgs("OverlayIconText"))
        _OverlayIconText = value
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OverlayIconText"))
      End If
    End Set
  End Property


  Public Sub New()
    ' Dieser Aufruf ist für den Designer erforderlich.
    InitializeComponent()

    ' Fügen Sie nach dem InitializeComponent()-Aufruf alle Initialisierungen hinzu.
    Me.DataContext = Me
  End Sub
End Class
