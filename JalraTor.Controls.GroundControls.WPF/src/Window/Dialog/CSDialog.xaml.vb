' Builds WPF dialog windows whose footer holds buttons generated from descriptions. A
' clsDialogButton describes one button and creates a new CSButton wired to its Ac and AcSender
' actions. Assigning Buttons on a CSDialog clears and refills the left, center and right footer
' panels. CSDialog(Of T) creates a T during construction and places it in the content grid. The
' base constructor runs InitializeComponent first and then the overridable CSInitializeComponent,
' so the override runs before any derived constructor body.
Imports System.Windows

Namespace Window.Dialog

    Public Class clsDialogButton
        Public Property Tag As Object
        Private _Text As String = String.Empty
        Property Text As String
            Get
                Return _Text
            End Get
            Set(value As String)
                ' Setting the same value again is ignored; null and whitespace values are stored
                ' unchanged.
                If String.Equals(value, _Text) Then Exit Property
                If Not String.IsNullOrWhiteSpace(value) Then
                    ' Converts ampersand access-key markers to the WPF underscore form, for
                    ' example "&OK" becomes "_OK".
                    _Text = value.Replace("&", "_")
                Else
                    _Text = value
                End If
            End Set
        End Property
        Property PositionIndex As Integer
        Property Position As enumDialogButtonPosition = enumDialogButtonPosition.Right
        Property Visibility As Visibility = Visibility.Visible

        Property Ac As Action
        Property AcSender As Action(Of Object)

        Public Function GetNewButton() As CSButton
            ' Each call returns a separate button with its own handlers, so ReloadButtons can
            ' rebuild the footer from the same descriptions.
            Dim newButton = New CSButton With {.ButtonArt = enumButtonArt.Functions, .Margin = New Thickness(5), .MinWidth = 75}
            newButton.Tag = Tag
            newButton.Content = Text.Replace("&", "_")

            ' If both Ac and AcSender are set, both are attached to Click. AcSender receives the
            ' clicked CSButton as its argument.
            If Ac IsNot Nothing Then AddHandler newButton.Click, Sub() Ac.Invoke()
            If AcSender IsNot Nothing Then AddHandler newButton.Click, Sub(sSender As Object, sE As RoutedEventArgs) AcSender.Invoke(sSender)

            Return newButton
        End Function

    End Class

    Public MustInherit Class CSDialog
        Inherits CSWindow

        Implements ComponentModel.INotifyPropertyChanging
        Public Event PropertyChanging(obj As Object, e As ComponentModel.PropertyChangingEventArgs) Implements ComponentModel.INotifyPropertyChanging.PropertyChanging
        Protected Sub _OnPropertyChanging(PropertyName As String)
            RaiseEvent PropertyChanging(Me, New ComponentModel.PropertyChangingEventArgs(PropertyName))
        End Sub

        Property IsMessageBox As Boolean
            Get
                Return _IsMessageBox
            End Get
            Set(value As Boolean)
                ' The field starts as True, so assigning True to a new dialog changes no styling.
                ' Only an actual change reapplies the three styles.
                If Equals(value, _IsMessageBox) Then Return
                _IsMessageBox = value
                If value Then
                    lblHeadLine.LabelArt = enumLabelArt.MessageBoxHeadline
                    grdMain.GridArt = enumGridArt.MessageBoxBackground
                    grdFooter.GridArt = enumGridArt.MessageBoxFunctions
                Else
                    lblHeadLine.LabelArt = enumLabelArt.Headline
                    grdMain.GridArt = enumGridArt.Background
                    grdFooter.GridArt = enumGridArt.Functions
                End If
            End Set
        End Property
        Private _IsMessageBox As Boolean = True
        Property Buttons As IEnumerable(Of clsDialogButton)
            Get
                Return _Buttons
            End Get
            Set(value As IEnumerable(Of clsDialogButton))
                ' Assigning the property rebuilds the footer. Changing the assigned collection in
                ' place afterwards does not refresh it.
                _Buttons = value
                ReloadButtons()
            End Set
        End Property
        Private _Buttons As IEnumerable(Of clsDialogButton)

        Private Sub ReloadButtons()
            ' Footer panels may only be changed on the UI thread, so calls from other threads are
            ' rerun there synchronously.
            If Not Me.Dispatcher.CheckAccess Then
                Me.Dispatcher.Invoke(Sub() ReloadButtons())
            Else
                spnlFooterLeft.Children.Clear()
                spnlFooterCenter.Children.Clear()
                spnlFooterRight.Children.Clear()

                ' Buttons are grouped by Position and sorted by PositionIndex. OrderBy keeps equal
                ' indexes in their original order. For example, right-side indexes 0 and 1 appear
                ' as select, then close.
                If Buttons IsNot Nothing AndAlso Buttons.Count > 0 Then
                    For Each DialogButton In Buttons.Where(Function(obj) obj.Position = enumDialogButtonPosition.Left).OrderBy(Function(obj) obj.PositionIndex)
                        spnlFooterLeft.Children.Add(DialogButton.GetNewButton)
                    Next
                    For Each DialogButton In Buttons.Where(Function(obj) obj.Position = enumDialogButtonPosition.Center).OrderBy(Function(obj) obj.PositionIndex)
                        spnlFooterCenter.Children.Add(DialogButton.GetNewButton)
                    Next
                    For Each DialogButton In Buttons.Where(Function(obj) obj.Position = enumDialogButtonPosition.Right).OrderBy(Function(obj) obj.PositionIndex)
                        spnlFooterRight.Children.Add(DialogButton.GetNewButton)
                    Next
                End If
            End If
        End Sub

        Public Overridable Sub CSInitializeComponent()
            If lblHeadLine IsNot Nothing Then HeaderLabel = lblHeadLine
        End Sub

        Sub New()
            InitializeComponent()
            ' Runs after InitializeComponent because overrides use XAML elements such as
            ' grdContent.
            CSInitializeComponent()
        End Sub
    End Class

    Public Class CSDialog(Of T As FrameworkElement)
        Inherits CSDialog

        Friend WithEvents _ContentItem As T

        Sub New()
        End Sub

        Sub New(Buttons As IEnumerable(Of clsDialogButton))
            ' By this point the base constructor has already created the content item, so only the
            ' footer is filled here.
            Me.Buttons = Buttons
        End Sub

        Public Overrides Sub CSInitializeComponent()
            MyBase.CSInitializeComponent()

            If _ContentItem Is Nothing Then
                ' T must have a public parameterless constructor. Otherwise GetConstructor returns
                ' Nothing and the Invoke call fails. The Nothing check keeps a repeated call from
                ' adding a second content element.
                _ContentItem = GetType(T).GetConstructor(New Type() {}).Invoke(New Object() {})
                _ContentItem.Margin = New Thickness(10)
                _ContentItem.Name = "ctrlContent"
                grdContent.Children.Add(_ContentItem)
            End If
        End Sub

        Public ReadOnly Property ContentItem As T
            Get
                Return _ContentItem
            End Get
        End Property

    End Class

    Public Class CsDialog_FileLoad

    End Class

    Public Class CSDialog_SingelControlInput(Of T As FrameworkElement)
        Inherits CSDialog(Of T)

        Public Sub New(Title As String)
            Me.Title = Title
            Dim newButtons As New List(Of clsDialogButton)
            ' Both buttons go to the right panel: index 0 (select) appears before index 1 (close).
            newButtons.Add(New clsDialogButton With {.Text = "...Auswählen", .Position = enumDialogButtonPosition.Right, .PositionIndex = 0, .Ac = AddressOf AcSelect})
            newButtons.Add(New clsDialogButton With {.Text = "...schließen", .Position = enumDialogButtonPosition.Right, .PositionIndex = 1, .Ac = AddressOf AcCancel})
            Buttons = newButtons
        End Sub

        Private Sub AcSelect()
            ' Setting DialogResult requires the window to have been opened with ShowDialog. The
            ' caller reads True for select and False for close.
            DialogResult = True
            Close()
        End Sub

        Private Sub AcCancel()
            DialogResult = False
            Close()
        End Sub

    End Class

End Namespace
