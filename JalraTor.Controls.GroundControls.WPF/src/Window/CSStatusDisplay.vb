' Shows a progress control in a borderless, fixed-size window and exposes that control's settings
' and update calls at window level. The constructor builds a two-row grid with a headline label
' above the inner status control. The inner control is held in a WithEvents field, so its Cancel
' event is raised again by the window. The Boolean properties read and write through to the inner
' control, and the full update also copies the caption into the window title.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls

Namespace Window

    Public Class CSStatusDisplay
        Inherits CSWindow

        ''' <summary>
        ''' Raised each time the inner status control raises Cancel, with this window as sender; the
        ''' handler here does not close the window.
        ''' </summary>
        Public Event Cancel(sender As Object, e As EventArgs)
        Protected Sub OnCancel(e As EventArgs)
            RaiseEvent Cancel(Me, e)
        End Sub
        Private Sub _CSStatusDisplay_Cancel(sender As Object, e As EventArgs) Handles _CSStatusDisplay.Cancel
            Me.OnCancel(e)
        End Sub

        ''' <summary>
        ''' Assigned once in the constructor, so every forwarding property and method below relies
        ''' on construction having completed. WithEvents wires the Cancel handler to whichever
        ''' instance is stored here.
        ''' </summary>
        Private WithEvents _CSStatusDisplay As JalraTor.Controls.GroundControls.WPF.CSStatusDisplay = Nothing
        <Category("JalraTor")>
        Public ReadOnly Property CSStatusDisplay As JalraTor.Controls.GroundControls.WPF.CSStatusDisplay
            Get
                Return _CSStatusDisplay
            End Get
        End Property

        <Category("JalraTor")>
        Public Property CancelButtonTrue As Boolean
            Get
                Return Me._CSStatusDisplay.CancelButtonTrue
            End Get
            Set(value As Boolean)
                Me._CSStatusDisplay.CancelButtonTrue = value
            End Set
        End Property
        <Category("JalraTor")>
        Public Property SingleBarVisible As Boolean
            Get
                Return Me._CSStatusDisplay.SingleBarVisible
            End Get
            Set(value As Boolean)
                Me._CSStatusDisplay.SingleBarVisible = value
            End Set
        End Property
        <Category("JalraTor")>
        Public Property AbsoluteBarVisible As Boolean
            Get
                Return Me._CSStatusDisplay.AbsoluteBarVisible
            End Get
            Set(value As Boolean)
                Me._CSStatusDisplay.AbsoluteBarVisible = value
            End Set
        End Property
        <Category("JalraTor")>
        Public Property ShowPercentageValue As Boolean
            Get
                Return Me._CSStatusDisplay.ShowPercentageValue
            End Get
            Set(value As Boolean)
                Me._CSStatusDisplay.ShowPercentageValue = value
            End Set
        End Property

        Public Sub UpdateStatusDisplay(strCaption As String,
              strSingleInfo As String, intSingleValue As UInt32, intSingleMaxValue As UInt32,
              strAbsoluteInfo As String, intAbsoluteValue As UInt32, intAbsoluteMaxValue As UInt32)
            ' Title belongs to the window, so a call from a background thread sends the assignment
            ' through a synchronous Dispatcher.Invoke. The caption is also passed to the inner
            ' control along with both sets of bar values.
            If (Not Dispatcher.CheckAccess) Then
                Dispatcher.Invoke(Sub() Me.Title = strCaption)
            Else
                Me.Title = strCaption
            End If
            Me._CSStatusDisplay.UpdateStatusDisplay(strCaption,
                 strSingleInfo, intSingleValue, intSingleMaxValue,
                 strAbsoluteInfo, intAbsoluteValue, intAbsoluteMaxValue)
        End Sub
        ''' <summary>
        ''' Forwards only the single-bar values and leaves the window title unchanged, unlike
        ''' UpdateStatusDisplay.
        ''' </summary>
        Public Sub UpdateSingleStatusDisplay(strSingleInfo As String, intSingleValue As UInt32, intSingleMaxValue As UInt32)
            Me._CSStatusDisplay.UpdateSingleStatusDisplay(strSingleInfo, intSingleValue, intSingleMaxValue)
        End Sub
        Public Sub UpdateAbsoluteStatusDisplay(strAbsoluteInfo As String, intAbsoluteValue As UInt32, intAbsoluteMaxValue As UInt32)
            Me._CSStatusDisplay.UpdateAbsoluteStatusDisplay(strAbsoluteInfo, intAbsoluteValue, intAbsoluteMaxValue)
        End Sub

        Public Sub New()

            Me.WindowStyle = Windows.WindowStyle.None
            Me.ResizeMode = Windows.ResizeMode.NoResize

            Me.Width = 350
            Me.Height = 150

            Dim grdContent As New JalraTor.Controls.GroundControls.WPF.CSGrid()
            ' Row 0 is a fixed 30-pixel caption strip, and row 1 takes all the remaining height of
            ' the 150-pixel window for the status control.
            grdContent.RowDefinitions.Add(New RowDefinition With {.Height = New GridLength(30)})
            grdContent.RowDefinitions.Add(New RowDefinition With {.Height = New GridLength(1, GridUnitType.Star)})
            Dim lblCaption As New JalraTor.Controls.GroundControls.WPF.CSLabel With {.HeadlineActiv = True, .LabelArt = enumLabelArt.Headline}
            Grid.SetRow(lblCaption, 0)
            ' WithWindowsTaskbar is turned on here and turned off again in the Closing handler, so
            ' the two settings must stay paired.
            Me._CSStatusDisplay = New JalraTor.Controls.GroundControls.WPF.CSStatusDisplay With {.WithWindowsTaskbar = True}
            Grid.SetRow(Me._CSStatusDisplay, 1)

            grdContent.Children.Add(lblCaption)
            grdContent.Children.Add(Me._CSStatusDisplay)
            Me.HeaderLabel = lblCaption
            Me.Content = grdContent

        End Sub

        ''' <summary>
        ''' Runs on every close attempt, including one that another Closing handler later cancels.
        ''' </summary>
        Private Sub CSStatusDisplay_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
            Me._CSStatusDisplay.WithWindowsTaskbar = False
        End Sub

    End Class
End Namespace
