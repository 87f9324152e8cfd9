' A password-style user control that keeps the real text in TextContent and shows only a run of
' "●" characters of the same length in MaskedTextBox. TextChanged takes each TextChange reported
' by the box and applies its removed and added ranges to TextContent at the same offsets. It then
' rewrites the box with a fresh mask and puts the caret back. PropertyTextChanged rebuilds
' MaskedTextContent whenever TextContent changes, including changes arriving through its two-way
' binding.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses

''' <summary>
''' Interaktionslogik für CsPasswordBox.xaml
''' </summary>
Partial Public Class CsPasswordBox
    Inherits clsBaseUserControl

    ''' <summary>
    ''' TextContent binds two-way by default, and its callback keeps MaskedTextContent equal to one
    ''' "●" per character.
    ''' </summary>
    Public Shared ReadOnly TextContentProperty As DependencyProperty = DependencyProperty.Register("TextContent", GetType(String), GetType(CsPasswordBox),
                                                New FrameworkPropertyMetadata(Nothing, FrameworkPropertyMetadataOptions.AffectsRender, New PropertyChangedCallback(AddressOf PropertyTextChanged)) With {.BindsTwoWayByDefault = True})

    Public Shared ReadOnly MaskedTextContentProperty As DependencyProperty = DependencyProperty.Register("MaskedTextContent", GetType(String), GetType(CsPasswordBox))

    Public Property TextContent As String
        Get
            Return Me.GetValue(TextContentProperty)
        End Get
        Set(value As String)
            Me._SetValue(TextContentProperty, value, NameOf(TextContent), Nothing)
        End Set
    End Property

    Public Property MaskedTextContent As String
        Get
            Return Me.GetValue(MaskedTextContentProperty)
        End Get
        Set(value As String)
            Me._SetValue(MaskedTextContentProperty, value, NameOf(MaskedTextContent), Nothing)
        End Set
    End Property

#Region "Public Properties"

#End Region

#Region "Private Properties"

#End Region

#Region "Events"
    Public Sub TextChanged(sender As Object, e As TextChangedEventArgs) Handles MaskedTextBox.TextChanged
        OnNotifyPropertyChangedChanged("CsPasswordBox")
        e.Handled = True
        Dim textdata As ICollection(Of TextChange) = e.Changes
        Dim tBox As TextBox = sender
        Dim insertText As String = ""
        Dim Text As String = ""
        Dim cursorPoint As Int16 = 0
        Dim Masked As String = ""
        ' This is the mask expected for the current TextContent. When the box already shows
        ' exactly this, the event came from the rewrite further down, because setting tBox.Text
        ' raises TextChanged again. Skipping that case stops the handler from recursing.
        If TextContent IsNot Nothing Then
            For count As Integer = 1 To TextContent.Length
                Masked &= "●"
            Next
        End If
        For Each item As TextChange In textdata
            Text = TextContent
            If Text Is Nothing Then Text = ""

            If Not Masked = tBox.Text Then

                ' Offsets in the box and in TextContent line up because each masked character
                ' stands for exactly one real character. For example, with TextContent "abc" and
                ' the box showing "●●●", typing "x" at the end gives Offset 3 and AddedLength 1.
                ' The handler inserts "x" to get "abcx", writes "●●●●" and sets the caret to 4.
                If item.RemovedLength > 0 Then
                    Text = Text.Remove(item.Offset, item.RemovedLength)
                    cursorPoint = item.Offset
                    If item.AddedLength > 0 Then
                        ' The inserted characters are read from the box's current text, which
                        ' still holds what the user typed in the changed range before it is
                        ' masked.
                        insertText = tBox.Text.Substring(item.Offset, item.AddedLength)
                        Text = Text.Insert(item.Offset, insertText)
                        cursorPoint = item.Offset + item.AddedLength
                    End If
                Else
                    If item.AddedLength > 0 Then
                        insertText = tBox.Text.Substring(item.Offset, item.AddedLength)
                        Text = Text.Insert(item.Offset, insertText)
                        cursorPoint = item.Offset + item.AddedLength
                    End If
                End If

                ' Assigning TextContent also triggers PropertyTextChanged, which updates
                ' MaskedTextContent.
                TextContent = Text

                Masked = ""
                For count As Integer = 1 To TextContent.Length
                    Masked &= "●"
                Next
                tBox.Text = Masked
                ' Without restoring the caret, replacing the whole Text would move it away from
                ' the edit point.
                tBox.CaretIndex = cursorPoint
            End If
        Next
    End Sub
    Public Sub Loaded() Handles Me.Initialized
    End Sub


#End Region

#Region "Constructor"
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub

#End Region

#Region "Methods"
    ''' <summary>
    ''' Works on the DependencyObject passed in, so it serves any CsPasswordBox. A Nothing
    ''' TextContent yields an empty mask.
    ''' </summary>
    Private Shared Sub PropertyTextChanged(sender As DependencyObject, e As DependencyPropertyChangedEventArgs)
        Dim Text As String = sender.GetValue(TextContentProperty)
        Dim Masked As String = ""
        If Text IsNot Nothing Then
            For count As Integer = 1 To Text.Length
                Masked &= "●"
            Next
        End If
        sender.SetValue(MaskedTextContentProperty, Masked)
    End Sub

#End Region
End Class
