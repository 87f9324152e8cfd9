' Turns a WebBrowser into an HTML editing surface that hosts a document, reroutes its key and
' mouse input, and reports focus changes. The constructor makes sure a document exists and binds
' it to the WithEvents field. That field's handlers turn DOM clicks, focus loss and mouse actions
' into this control's own events. PreviewKeyDown maps editing shortcuts onto document commands and
' passes selected keys on through Me_KeyDown, using _KeySent to remember state between presses.
Option Explicit On

Imports System.Windows.Forms
Imports CSStyle
Public Class CSHtmlEditor
  Inherits WebBrowser
#Region "Events"

  Public Event KeyDown(sender As Object, e As KeyEventArgs)
  Public Event MouseDown(sender As Object, e As MouseEventArgs)
  Public Event MouseMove(sender As Object, e As MouseEventArgs)
  Public Event MouseUp(sender As Object, e As MouseEventArgs)
  Public Event HtmlGotFocus()
  Public Event HtmlLostFocus()
  Public Event SetHelpText(Text As String)

#End Region

#Region "Properties"
  Private WithEvents MeToolTip As New ToolTip
  ''' <summary>
  ''' Bound once in the constructor; its Click, LosingFocus and mouse events drive the handlers at
  ''' the end of the class.
  ''' </summary>
  Private WithEvents Html As HtmlDocument
#End Region

#Region "Declares"
  ''' <summary>
  ''' Set when a key has been forwarded or synthesised; the next matching press only clears it, so
  ''' those keys alternate between acting and being swallowed.
  ''' </summary>
  Private _KeySent As Boolean = False
  Public Sub New()
    MyBase.New()
    ' A new WebBrowser may have no document yet; assigning DocumentText creates one for the Html
    ' binding and the HtmlText setter.
    If (Me.Document Is Nothing) Then Me.DocumentText = ""
    Html = Me.Document
    Me.Dock = DockStyle.Fill
    Me.Margin = New Padding(0)
    Me.AllowNavigation = False
    Me.IsWebBrowserContextMenuEnabled = False
    Me.WebBrowserShortcutsEnabled = False
    Me.HtmlText = ""
  End Sub
  Protected Overrides Sub Dispose(disposing As Boolean)
    If MeToolTip IsNot Nothing Then MeToolTip.Dispose()
    MeToolTip = Nothing
    ' Clearing the WithEvents field detaches its document handlers before the base control is
    ' disposed.
    Html = Nothing
    MyBase.Dispose(disposing)
  End Sub
  Public Property HtmlText() As String
    Get
      Return Me.DocumentText
    End Get
    Set(value As String)
      ' Each assignment starts a new blank document, so earlier content is replaced, not appended.
      Me.Document.OpenNew(False)
      If value <> "" Then
        ' Only an exact, case-sensitive <HTML>…</HTML> wrapper is written unchanged; "<p>x</p>"
        ' instead becomes a full document with that fragment in the body.
        If value.StartsWith("<HTML>") And value.EndsWith("</HTML>") Then
          Me.Document.Write(value)
        Else
          Me.Document.Write("<HTML><HEAD></HEAD><BODY>" & value & "</BODY></HTML>")
        End If
      Else
        ' In VB, Nothing compares equal to "", so a null value also ends up here, as a body
        ' holding one space.
        Me.Document.Write("<HTML><HEAD></HEAD><BODY> </BODY></HTML>")
      End If
    End Set
  End Property

#End Region
#Region "Language"

  Private _TranslationNormal As String
  Private _TranslationToolTipNormal As String

  Public Sub SetLanguage(ByVal strTranslationNormal As String,
                           ByVal strTranslationToolTipNormal As String)

    _TranslationNormal = strTranslationNormal
    _TranslationToolTipNormal = strTranslationToolTipNormal

    MeToolTip.SetToolTip(Me, _TranslationToolTipNormal)

  End Sub
#End Region

#Region "Overrides Form"

  Private Sub Me_GotFocus(sender As Object, e As EventArgs) Handles MyBase.GotFocus
    'Zuerst in das HTML-Element springen
    Dim allElements As HtmlElementCollection = Me.Document.All
    If allElements.Count > 0 Then
      Dim intCounter As Integer = 0
      ' Focus goes to the first element that accepts it; elements whose Focus call throws are
      ' skipped.
      For Each element As HtmlElement In allElements
        Try
          element.Focus()
          Exit For
        Catch ex As Exception
        End Try
        intCounter += 1
      Next
    End If
    RaiseEvent HtmlGotFocus()

  End Sub

  Private Sub Me_PreviewKeyDown(sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles MyBase.PreviewKeyDown
    Dim ev As New KeyEventArgs(e.KeyData)
    ' Editing keys are handled only while the document reports edit mode; Ctrl+C below works in
    ' either mode.
    If CBool(Document.DomDocument.queryCommandState("EditMode")) Then
      Select Case e.KeyCode
        Case Keys.Escape

          'Eskape taste bearbeiten
          If _KeySent Then
            _KeySent = False
          Else
            _KeySent = True
            Me_KeyDown(Me, ev)
          End If

        Case Keys.Enter
          'Eingabetaste an Parent senden
          If e.Control Then
            If _KeySent Then
              _KeySent = False
            Else
              _KeySent = True
              Me_KeyDown(Me, ev)
            End If
          End If

        Case Keys.Up, Keys.Down, Keys.Home, Keys.End
          If e.Control Then
            Me_KeyDown(Me, ev)
          End If

        Case Keys.PageUp

          'PageUP
          If _KeySent Then
            _KeySent = False
          Else
            If e.Control Then
              Me_KeyDown(Me, ev)
            Else
              _KeySent = True
              ' A plain PageUp is replaced by a synthesised Ctrl+PageUp. When that key comes back
              ' through this handler, _KeySent is already set, so the flag is cleared instead of
              ' the key being forwarded.
              SendKeys.SendWait("^{PGUP}")
            End If
          End If


        Case Keys.PageDown

          'PageDown
          If _KeySent Then
            _KeySent = False
          Else
            If e.Control Then
              Me_KeyDown(Me, ev)
            Else
              _KeySent = True
              SendKeys.SendWait("^{PGDN}")
            End If
          End If


        Case Keys.Delete

          Document.ExecCommand("Delete", False, Nothing)

        Case Keys.X
          If e.Control Then
            Document.ExecCommand("Cut", False, Nothing)
          End If

        Case Keys.V
          If e.Control Then
            Document.ExecCommand("Paste", False, Nothing)
          End If
      End Select
    End If
    Select Case e.KeyCode
      Case Keys.C
        If e.Control = True Then
          Document.ExecCommand("Copy", False, Nothing)
        End If
    End Select

  End Sub

#End Region
  ''' <summary>
  ''' Raises this class's own KeyDown event for keys passed on from PreviewKeyDown.
  ''' </summary>
  Protected Sub Me_KeyDown(sender As Object, ByVal e As KeyEventArgs)
    RaiseEvent KeyDown(sender, e)
  End Sub

  Private Sub Html_Click(sender As Object, e As HtmlElementEventArgs) Handles Html.Click
    RaiseEvent HtmlGotFocus()
  End Sub

  Private Sub Html_LosingFocus(sender As Object, e As HtmlElementEventArgs) Handles Html.LosingFocus
    RaiseEvent HtmlLostFocus()
  End Sub
  Private Sub Html_MouseDown(sender As Object, e As HtmlElementEventArgs) Handles Html.MouseDown
    ' Builds the arguments from the DOM button state and position, with one click and a delta of
    ' 2. They go first to the inherited mouse event, then to this class's event of the same name.
    MyBase.OnMouseDown(New MouseEventArgs(e.MouseButtonsPressed, 1, e.MousePosition.X, e.MousePosition.Y, 2))
    RaiseEvent MouseDown(Me, New MouseEventArgs(e.MouseButtonsPressed, 1, e.MousePosition.X, e.MousePosition.Y, 2))
  End Sub
  Private Sub Html_MouseMove(sender As Object, e As HtmlElementEventArgs) Handles Html.MouseMove
    MyBase.OnMouseMove(New MouseEventArgs(e.MouseButtonsPressed, 1, e.MousePosition.X, e.MousePosition.Y, 2))
    RaiseEvent MouseMove(Me, New MouseEventArgs(e.MouseButtonsPressed, 1, e.MousePosition.X, e.MousePosition.Y, 2))
  End Sub
  Private Sub Html_MouseUp(sender As Object, e As HtmlElementEventArgs) Handles Html.MouseUp
    MyBase.OnMouseUp(New MouseEventArgs(e.MouseButtonsPressed, 1, e.MousePosition.X, e.MousePosition.Y, 2))
    RaiseEvent MouseUp(Me, New MouseEventArgs(e.MouseButtonsPressed, 1, e.MousePosition.X, e.MousePosition.Y, 2))
  End Sub
End Class
