' A WPF progress panel with two bars, "single" and "absolute", each with a caption label and an "x
' / y" label, plus an optional cancel button. The update methods can be called from any thread and
' marshal themselves onto the control's dispatcher before touching the UI. The absolute progress
' can also be mirrored on the Windows taskbar button. The visibility flags only change the visuals
' when their values change, so the Loaded handler applies all of them once at start-up.
Imports System.Windows
Imports Microsoft.WindowsAPICodePack.Taskbar

Partial Public Class CSStatusDisplay

#Region " Declarations "

    ''' <summary>
    ''' Composite format for the counter labels: value 3 with maximum 10 renders as "3 / 10".
    ''' </summary>
    Private Const strFormat_xFromY =
        "{0} / {1}"

    ''' <summary>
    ''' Setting this does not touch the taskbar directly. Taskbar acquisition or reset happens on
    ''' the next read of WindowsTaskbar, which the update methods perform.
    ''' </summary>
    Private _WithWindowsTaskbar As Boolean =
        False

    Public Property WithWindowsTaskbar As Boolean
        Get
            Return _WithWindowsTaskbar
        End Get
        Set(value As Boolean)
            If Not Object.Equals(_WithWindowsTaskbar, value) Then
                _WithWindowsTaskbar = value
            End If
        End Set
    End Property

    Private _WindowsTaskbar As TaskbarManager

    ''' <summary>
    ''' Reading this property has side effects. When enabled, it lazily takes the shared
    ''' TaskbarManager instance and sets its state to Normal, and it yields Nothing if the platform
    ''' lacks taskbar support. When disabled, it clears any progress shown, drops the cached
    ''' reference and returns Nothing.
    ''' </summary>
    Protected ReadOnly Property WindowsTaskbar As TaskbarManager
        Get
            If WithWindowsTaskbar = True Then
                If _WindowsTaskbar Is Nothing Then
                    If TaskbarManager.IsPlatformSupported = True Then
                        _WindowsTaskbar = TaskbarManager.Instance
                        _WindowsTaskbar.SetProgressState(TaskbarProgressBarState.Normal)
                    End If
                End If

                Return _WindowsTaskbar
            Else
                If _WindowsTaskbar IsNot Nothing Then
                    _WindowsTaskbar.SetProgressState(TaskbarProgressBarState.NoProgress)
                    _WindowsTaskbar = Nothing
                End If

                Return Nothing
            End If
        End Get

    End Property

    Private _IntSingleMaxValue As UInteger

    Private _IntAbsoluteMaxValue As UInteger

    Public Event Cancel(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Raises Cancel with this control as sender. btnCancel_Click calls it only while the button is
    ''' enabled by CancelButtonTrue.
    ''' </summary>
    Protected Sub OnCancel(ByVal e As System.EventArgs)

        RaiseEvent Cancel(Me, e)

    End Sub

    Private _CancelButtonTrue As Boolean =
        False

    ''' <summary>Property to show the button CSSTatusdisplay.btnCancel or hide it</summary>
    <ComponentModel.Category("JalraTor")>
    Property CancelButtonTrue As Boolean
        Get
            Return _CancelButtonTrue
        End Get
        Set(value As Boolean)

            ' The guard prevents repeated layout work when the same value is assigned again.
            If Not Object.Equals(value, _CancelButtonTrue) Then
                _CancelButtonTrue = value

                ChangeDisplay_CancelButtonTrue()
            End If

        End Set
    End Property

    Private _SingleBarVisible As Boolean =
        True

    ''' <summary>Property to set the single ProgressBar and both labels to visibility.visible or hide</summary>
    <ComponentModel.Category("JalraTor")>
    Property SingleBarVisible As Boolean
        Get
            Return _SingleBarVisible
        End Get
        Set(value As Boolean)
            If Not Object.Equals(_SingleBarVisible, value) Then
                _SingleBarVisible = value
                ChangeDisplay_SingleBarVisible()
            End If

        End Set
    End Property

    Private _AbsoluteBarVisible As Boolean =
        True

    ''' <summary>Property to set the absolute ProgressBar and both labels to visibility.visible or hide</summary>
    <ComponentModel.Category("JalraTor")>
    Public Property AbsoluteBarVisible As Boolean
        Get
            Return _AbsoluteBarVisible
        End Get
        Set(value As Boolean)
            If Not Object.Equals(_AbsoluteBarVisible, value) Then
                _AbsoluteBarVisible = value

                ChangeDisplay_AbsoluteBarVisible()
            End If
        End Set
    End Property

    Private _ShowPercentageValue As Boolean

    ''' <summary>Property to show the percentage value of both progressbars</summary>
    <ComponentModel.Category("JalraTor")>
    Public Property ShowPercentageValue As Boolean
        Get
            Return _ShowPercentageValue
        End Get
        Set(value As Boolean)
            ' The comparison reads the property getter, which returns the backing field, so it
            ' behaves like the other setters.
            If Not Object.Equals(ShowPercentageValue, value) Then
                _ShowPercentageValue = value

                ' The flag is forwarded to both progress bars, which render the percentage
                ' themselves.
                pgbAbsoluteInfo.ShowPercentageValue = value
                pgbSingleInfo.ShowPercentageValue = value
            End If
        End Set
    End Property

#End Region

#Region " Methods "

    ''' <summary>
    ''' Updates both bars in one call and mirrors the absolute values on the taskbar. It has the
    ''' same effect as calling UpdateSingleStatusDisplay and then UpdateAbsoluteStatusDisplay.
    ''' </summary>
    Public Sub UpdateStatusDisplay(strCaption As String, strSingleInfo As String, intSingleValue As Long,
                                   intSingleMaxValue As Long, strAbsoluteInfo As String, intAbsoluteValue As Long,
                                   intAbsoluteMaxValue As Long)

        ' From a non-UI thread, Invoke re-enters this method synchronously on the dispatcher
        ' thread, and the caller blocks until the UI has been updated. The Exit Sub stops the
        ' original call from also touching the controls off-thread.
        If Not Me.Dispatcher.CheckAccess() Then
            Me.Dispatcher.Invoke(Sub() UpdateStatusDisplay(strCaption, strSingleInfo,
                                                           intSingleValue, intSingleMaxValue,
                                                           strAbsoluteInfo, intAbsoluteValue,
                                                           intAbsoluteMaxValue))
            Exit Sub
        End If

        _IntSingleMaxValue = intSingleMaxValue
        _IntAbsoluteMaxValue = intAbsoluteMaxValue

        ' The value is compared with the maximum left by the previous update, because the new
        ' maximum is assigned only after this line. A value above that older maximum leaves the
        ' bar's value unchanged for this call, although the label still shows it.
        If intSingleValue <= pgbSingleInfo.Maximum Then pgbSingleInfo.Value = intSingleValue
        lblSingleInfo.Content = strSingleInfo
        lblSingleInfoRec.Content = String.Format(strFormat_xFromY, intSingleValue, intSingleMaxValue)
        pgbSingleInfo.Maximum = intSingleMaxValue

        If WindowsTaskbar IsNot Nothing Then
            ' Taskbar progress is only pushed when the control's direct parent is a
            ' Window.CSWindow. In any other host, the taskbar stays as it is.
            If Me.Parent IsNot Nothing =
               True AndAlso TypeOf Me.Parent Is Window.CSWindow Then

                WindowsTaskbar.SetProgressState(TaskbarProgressBarState.Normal)
                ' The taskbar receives the absolute pair, for example 40 of 200 shows a fifth of
                ' the button filled.
                WindowsTaskbar.SetProgressValue(intAbsoluteValue, intAbsoluteMaxValue)
            End If
        End If

        If intAbsoluteValue <= pgbAbsoluteInfo.Maximum Then pgbAbsoluteInfo.Value = intAbsoluteValue
        lblAbsoluteInfo.Content = strAbsoluteInfo
        lblAbsoluteInfoRec.Content = String.Format(strFormat_xFromY, intAbsoluteValue, intAbsoluteMaxValue)
        pgbAbsoluteInfo.Maximum = intAbsoluteMaxValue
    End Sub

    ''' <summary>
    ''' Updates only the single bar and its labels; the taskbar is not involved.
    ''' </summary>
    Public Sub UpdateSingleStatusDisplay(strSingleInfo As String, intSingleValue As Long, intSingleMaxValue As Long)

        If Not Me.Dispatcher.CheckAccess() Then
            Me.Dispatcher.Invoke(Sub() UpdateSingleStatusDisplay(strSingleInfo, intSingleValue, intSingleMaxValue))
            Exit Sub
        End If

        _IntSingleMaxValue = intSingleMaxValue

        If intSingleValue <= pgbSingleInfo.Maximum Then pgbSingleInfo.Value = intSingleValue
        lblSingleInfo.Content = strSingleInfo
        lblSingleInfoRec.Content = String.Format(strFormat_xFromY, intSingleValue, intSingleMaxValue)
        pgbSingleInfo.Maximum = intSingleMaxValue
    End Sub

    ''' <summary>
    ''' Updates only the absolute bar and its labels, and mirrors them on the taskbar under the same
    ''' parent check as UpdateStatusDisplay.
    ''' </summary>
    Public Sub UpdateAbsoluteStatusDisplay(strAbsoluteInfo As String, intAbsoluteValue As Long,
                                           intAbsoluteMaxValue As Long)

        If Not Me.Dispatcher.CheckAccess() Then
            Me.Dispatcher.Invoke(Sub() UpdateAbsoluteStatusDisplay(strAbsoluteInfo, intAbsoluteValue,
                                                                   intAbsoluteMaxValue))
            Exit Sub
        End If

        _IntAbsoluteMaxValue = intAbsoluteMaxValue

        If WindowsTaskbar IsNot Nothing Then
            If Me.Parent IsNot Nothing =
               True AndAlso TypeOf Me.Parent Is Window.CSWindow Then

                WindowsTaskbar.SetProgressState(TaskbarProgressBarState.Normal)
                WindowsTaskbar.SetProgressValue(intAbsoluteValue, intAbsoluteMaxValue)
            End If
        End If

        If intAbsoluteValue <= pgbAbsoluteInfo.Maximum Then pgbAbsoluteInfo.Value = intAbsoluteValue
        lblAbsoluteInfo.Content = strAbsoluteInfo
        lblAbsoluteInfoRec.Content = String.Format(strFormat_xFromY, intAbsoluteValue, intAbsoluteMaxValue)
        pgbAbsoluteInfo.Maximum = intAbsoluteMaxValue
    End Sub

    Private Sub ChangeDisplay_CancelButtonTrue()
        If CancelButtonTrue Then
            btnCancel.Visibility = Windows.Visibility.Visible
            ' The grid row is sized with the button, 30 when shown and 0 when hidden, so hiding
            ' the button also removes its space.
            rdefCancelButton.Height = New GridLength(30)
        Else
            btnCancel.Visibility = Windows.Visibility.Collapsed
            rdefCancelButton.Height = New GridLength(0)
        End If
    End Sub

    Private Sub ChangeDisplay_SingleBarVisible()
        If SingleBarVisible = True Then
            pgbSingleInfo.Visibility = Windows.Visibility.Visible
            lblSingleInfoRec.Visibility = Windows.Visibility.Visible
            lblSingleInfo.Visibility = Windows.Visibility.Visible
        Else
            ' Hidden, not Collapsed, so the bar and labels keep their layout space and the other
            ' rows do not shift.
            pgbSingleInfo.Visibility = Windows.Visibility.Hidden
            lblSingleInfoRec.Visibility = Windows.Visibility.Hidden
            lblSingleInfo.Visibility = Windows.Visibility.Hidden
        End If
    End Sub

    Private Sub ChangeDisplay_AbsoluteBarVisible()
        If AbsoluteBarVisible = True Then
            pgbAbsoluteInfo.Visibility = Windows.Visibility.Visible
            lblAbsoluteInfo.Visibility = Windows.Visibility.Visible
            lblAbsoluteInfoRec.Visibility = Windows.Visibility.Visible
        Else
            pgbAbsoluteInfo.Visibility = Windows.Visibility.Hidden
            lblAbsoluteInfo.Visibility = Windows.Visibility.Hidden
            lblAbsoluteInfoRec.Visibility = Windows.Visibility.Hidden
        End If
    End Sub

    ''' <summary>
    ''' Applies all three visibility flags regardless of whether they changed, which the property
    ''' setters do not do.
    ''' </summary>
    Private Sub ChangeDisplay()
        ChangeDisplay_CancelButtonTrue()
        ChangeDisplay_SingleBarVisible()
        ChangeDisplay_AbsoluteBarVisible()
    End Sub

#End Region

#Region " Handler "

    Private Sub btnCancel_Click(sender As Object, e As System.Windows.RoutedEventArgs) _
        Handles btnCancel.Click

        ' The flag is checked again so a click cannot raise Cancel while the button is meant to be
        ' off.
        If CancelButtonTrue = True Then OnCancel(New EventArgs)

    End Sub

    Private Sub CSStatusDisplay_Loaded(sender As Object, e As System.Windows.RoutedEventArgs) _
        Handles Me.Loaded
        ' Runs once the XAML parts exist, so initial flag values, including defaults that no
        ' setter ever changed, reach the controls.
        ChangeDisplay()
    End Sub

#End Region
End Class
