''' <summary>
''' Tab page whose back color and border come from the shared CSGroundControlStyles.TabPageStyle,
''' applied in the constructor and again whenever FunctionActiv or BackGroundActiv is set. The
''' native border is used except for FixedSingle, which is switched to None and replaced by a
''' one-pixel rectangle in the style's border color, drawn by the Paint handler. Disposal tears down
''' child controls the same way as CSTabControl, and paint errors are logged to a file before being
''' rethrown.
''' </summary>
Public Class CSTabPage
    Inherits System.Windows.Forms.TabPage

    Private _FunctionActive As Boolean = False
    Private _BackGroundActive As Boolean = False


    Public Sub New()
        MyBase.New()
        SetCsStyle()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Controls IsNot Nothing Then
                If Me.Controls.OfType(Of IDisposable).Count > 0 Then
                    ' Takes the first IDisposable child on each pass, since disposing a control
                    ' removes it from Controls.
                    For i As Integer = 0 To Me.Controls.OfType(Of IDisposable).Count - 1
                        Me.Controls.OfType(Of IDisposable).First().Dispose()
                        If Me.Controls.OfType(Of IDisposable).Count = 0 Then Exit For
                    Next i
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.ComponentModel.Category("JalraTor")>
    Public Property FunctionActiv As Boolean
        Get
            Return _FunctionActive
        End Get
        Set(value As Boolean)
            Me._FunctionActive = value
            SetCsStyle()
        End Set
    End Property

    <System.ComponentModel.Category("JalraTor")>
    Public Property BackGroundActiv As Boolean
        Get
            Return _BackGroundActive
        End Get
        Set(value As Boolean)
            Me._BackGroundActive = value
            SetCsStyle()
        End Set
    End Property


    Public Sub SetCsStyle()
        Me.BackColor = CSGroundControlStyles.TabPageStyle.TabPage_BackGroundBackColor
        ' FixedSingle is drawn by Me_Paint in the style's border color, so the native border is
        ' turned off.
        If CSGroundControlStyles.TabPageStyle.TabPage_BackGroundBorderStyle = System.Windows.Forms.BorderStyle.FixedSingle Then
            Me.BorderStyle = BorderStyle.None
        Else
            Me.BorderStyle = CSGroundControlStyles.TabPageStyle.TabPage_BackGroundBorderStyle
        End If
    End Sub

    Private Sub Me_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Using _pen As New Pen(Color.Red)
            ' None draws nothing; every other style gets a rectangle in the style's border color,
            ' which replaces the initial red before drawing.
            Select Case CSGroundControlStyles.TabPageStyle.TabPage_BackGroundBorderStyle
                Case BorderStyle.None
                Case Else
                    _pen.Color = CSGroundControlStyles.TabPageStyle.TabPage_BackGroundBorderColor
                    ' With Fixed3D the rectangle ends 4 px further in: for Width 200 its right
                    ' edge is at x 195 rather than 199.
                    If CSGroundControlStyles.TabPageStyle.TabPage_BackGroundBorderStyle = BorderStyle.Fixed3D Then
                        e.Graphics.DrawRectangle(_pen, 0, 0, Me.Width - 5, Me.Height - 5)
                    Else
                        e.Graphics.DrawRectangle(_pen, 0, 0, Me.Width - 1, Me.Height - 1)
                    End If
            End Select
            End Using
        Catch ex As Exception
            Try
                If Not System.IO.Directory.Exists(Application.StartupPath & "\OnPaintErr") Then
                    System.IO.Directory.CreateDirectory(Application.StartupPath & "\OnPaintErr")
                End If
                System.IO.File.AppendAllText(Application.StartupPath & "\OnPaintErr\CSGroundControls_CSTabPage_MePaint.txt", DateAndTime.Now.ToString & ": " & ex.GetType.FullName & " " & ex.Message & vbNewLine)
            Catch
            End Try
            Throw ex
        End Try
    End Sub

End Class
