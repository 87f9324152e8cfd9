Imports System.ComponentModel

Public Class CSPanel
    Inherits Panel

    ''' <summary>
    ''' Panel kinds. None has no branch in SetCsStyle or Paint, so such a panel keeps whatever
    ''' colour and border it already had. FilterBackground is handled only by Paint, and the two
    ''' WithoutFrame kinds only by SetCsStyle.
    ''' </summary>
    Public Enum PanelArt_Enum
        None = -1
        Options = 0
        Functions = 1
        GlobalBackground = 2
        Background = 3
        LoginBackground = 4
        ErrorBackground = 5
        ErrorFunctions = 6
        MessageBoxBackground = 7
        MessageBoxFunctions = 8
        BackgroundWithoutFrame = 9
        BackgroundWithoutFrame_Highlighted = 10
        Background_Highlighted = 11

        Functions_Highlighted = 12
        FilterBackground = 13
    End Enum

    ''' <summary>
    ''' Assigning Nothing to an enum gives its zero value, so a new panel starts as Options, not
    ''' None.
    ''' </summary>
    Private _PanelArt As PanelArt_Enum = Nothing


    ''' <summary>
    ''' Read only by SetCsStyle, to choose between the active and normal Functions styles.
    ''' </summary>
    Private _FunctionActive As Boolean = False
    ''' <summary>
    ''' Read only by Paint, to choose the Active border for the Background and
    ''' Background_Highlighted kinds.
    ''' </summary>
    Private _BackGroundActive As Boolean = False

    ''' <summary>
    ''' Applies the default Options style at once, so a freshly created panel already has its colour
    ''' before any property is set.
    ''' </summary>
    Public Sub New()
        SetCsStyle()

        Me.DoubleBuffered = True
    End Sub

    ''' <summary>
    ''' Disposes each child control before the panel itself; the Finally makes sure the base
    ''' disposal still runs if a child throws.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)

        Try

            If disposing AndAlso Me.Controls IsNot Nothing AndAlso Me.Controls.OfType(Of IDisposable).Count > 0 Then

                ' The upper bound is taken once from the starting count. Each pass disposes the
                ' current first child, and a disposed control leaves its parent's Controls
                ' collection, so First moves on to the next one. With three children, the loop
                ' runs for i = 0..2 and stops early once the count reaches zero.
                For i As Integer = 0 To Me.Controls.OfType(Of IDisposable).Count - 1

                    Me.Controls.OfType(Of IDisposable).First.Dispose()
                    If Me.Controls.OfType(Of IDisposable).Count = 0 Then Exit For

                Next

            End If

        Finally

            ' Runs whether or not the child loop succeeded, so the panel's own handle and
            ' resources are always released.
            MyBase.Dispose(disposing)

        End Try

    End Sub

    ''' <summary>
    ''' Designer-visible kind selector. The panel is restyled only when the value really changes, so
    ''' assigning the same kind again does not call Refresh.
    ''' </summary>
    <Category("JalraTor")> Public Property PanelArt As PanelArt_Enum
        Get
            Return _PanelArt
        End Get
        Set(ByVal value As PanelArt_Enum)

            If _PanelArt <> value Then

                _PanelArt = value
                SetCsStyle()

            End If

        End Set
    End Property

    ''' <summary>
    ''' Unlike PanelArt, this setter restyles and repaints on every assignment, even if the value is
    ''' unchanged. The flag only alters appearance for the Functions and Functions_Highlighted
    ''' kinds.
    ''' </summary>
    <Category("JalraTor")> Public Property FunctionActiv As Boolean
        Get
            Return _FunctionActive
        End Get
        Set(ByVal value As Boolean)

            _FunctionActive = value
            SetCsStyle()


        End Set
    End Property

    ''' <summary>
    ''' Setting this calls SetCsStyle, which ends in Refresh. That repaint is what makes Paint pick
    ''' the Active border for the Background kinds, because SetCsStyle itself never reads this flag.
    ''' </summary>
    <Category("JalraTor")> Public Property BackGroundActiv As Boolean
        Get
            Return _BackGroundActive
        End Get
        Set(ByVal value As Boolean)

            _BackGroundActive = value
            SetCsStyle()

        End Set
    End Property


    ''' <summary>
    ''' Maps the current kind to a PanelStyle entry and copies its BackColor. It copies the
    ''' BorderStyle too, except when that is FixedSingle. In that case the native border is turned
    ''' off, because Paint draws the single line itself in the style's BorderColor. A native
    ''' FixedSingle border would add a second, system-coloured line. Fixed3D and None are passed
    ''' through unchanged.
    ''' </summary>
    Public Sub SetCsStyle()

        Select Case _PanelArt
            Case PanelArt_Enum.Options

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_OptionNormal.BackColor

                ' Example: if Panel_OptionNormal is FixedSingle, the panel gets BorderStyle None
                ' here, and Paint later draws a one-pixel rectangle in
                ' Panel_OptionNormal.BorderColor.
                If CSGroundControlStyles.PanelStyle.Panel_OptionNormal.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_OptionNormal.BorderStyle
                End If

            ' Both the colour and the border come from either the FunctionActive or the
            ' FunctionNormal entry, depending on _FunctionActive.
            Case PanelArt_Enum.Functions

                If _FunctionActive Then

                    Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_FunctionActive.BackColor

                    If CSGroundControlStyles.PanelStyle.Panel_FunctionActive.BorderStyle = BorderStyle.FixedSingle Then
                        Me.BorderStyle = BorderStyle.None
                    Else
                        Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_FunctionActive.BorderStyle
                    End If

                Else

                    Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_FunctionNormal.BackColor

                    If CSGroundControlStyles.PanelStyle.Panel_FunctionNormal.BorderStyle = BorderStyle.FixedSingle Then
                        Me.BorderStyle = BorderStyle.None
                    Else
                        Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_FunctionNormal.BorderStyle
                    End If

                End If

            ' Same active/normal switch as Functions, using the highlighted pair of entries.
            Case PanelArt_Enum.Functions_Highlighted

                If _FunctionActive Then

                    Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedActive.BackColor

                    If CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedActive.BorderStyle = BorderStyle.FixedSingle Then
                        Me.BorderStyle = BorderStyle.None
                    Else
                        Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedActive.BorderStyle
                    End If

                Else

                    Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedNormal.BackColor

                    If CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedNormal.BorderStyle = BorderStyle.FixedSingle Then
                        Me.BorderStyle = BorderStyle.None
                    Else
                        Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedNormal.BorderStyle
                    End If

                End If

            Case PanelArt_Enum.Background

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundNormal.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_BackGroundNormal.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_BackGroundNormal.BorderStyle
                End If

            Case PanelArt_Enum.Background_Highlighted

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlighted.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlighted.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlighted.BorderStyle
                End If

            ' Reuses the Background colour but forces the native border off. Paint has no branch
            ' for this kind, so no line is drawn either, and the panel is frameless whatever the
            ' style entry says.
            Case PanelArt_Enum.BackgroundWithoutFrame

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundNormal.BackColor
                Me.BorderStyle = BorderStyle.None

            ' Frameless counterpart of Background_Highlighted, with the same colour source and no
            ' border from either routine.
            Case PanelArt_Enum.BackgroundWithoutFrame_Highlighted

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlighted.BackColor
                Me.BorderStyle = BorderStyle.None

            Case PanelArt_Enum.GlobalBackground

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundGlobal.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_BackGroundGlobal.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_BackGroundGlobal.BorderStyle
                End If

            Case PanelArt_Enum.LoginBackground

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundLogin.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_BackGroundLogin.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_BackGroundLogin.BorderStyle
                End If

            Case PanelArt_Enum.ErrorBackground

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundError.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_BackGroundError.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_BackGroundError.BorderStyle
                End If

            Case PanelArt_Enum.ErrorFunctions

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_FunctionError.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_FunctionError.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_FunctionError.BorderStyle
                End If

            Case PanelArt_Enum.MessageBoxBackground

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_BackGroundMessageBox.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_BackGroundMessageBox.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_BackGroundMessageBox.BorderStyle
                End If

            Case PanelArt_Enum.MessageBoxFunctions

                Me.BackColor = CSGroundControlStyles.PanelStyle.Panel_FunctionMessageBox.BackColor
                If CSGroundControlStyles.PanelStyle.Panel_FunctionMessageBox.BorderStyle = BorderStyle.FixedSingle Then
                    Me.BorderStyle = BorderStyle.None
                Else
                    Me.BorderStyle = CSGroundControlStyles.PanelStyle.Panel_FunctionMessageBox.BorderStyle
                End If

        End Select

        ' Refresh invalidates the panel and repaints it at once, so Paint redraws the border for
        ' the new kind or flag without waiting for the next paint cycle.
        Me.Refresh()

    End Sub


    ''' <summary>
    ''' Draws the border line for the current kind whenever its style's BorderStyle is not None. The
    ''' rectangle size depends on the style: Fixed3D gives Width-5 by Height-5, any other non-None
    ''' value gives Width-1 by Height-1. Any exception is logged to a file and then rethrown.
    ''' </summary>
    Private Sub Me_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If Me Is Nothing Then Exit Sub

        Try

            ' The Green start colour is always replaced before a draw, because each branch sets
            ' the pen colour first. The Using block disposes the pen after every paint, even when
            ' no branch draws.
            Using mypen As New System.Drawing.Pen(Drawing.Color.Green)

            Select Case _PanelArt
                Case PanelArt_Enum.Options
                    If CSGroundControlStyles.PanelStyle.Panel_OptionNormal.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_OptionNormal.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_OptionNormal.BorderStyle = BorderStyle.Fixed3D Then
                            ' For a 200 by 100 panel this draws from (0,0) with size 195 by 95.
                            ' The lines sit on pixel column 195 and row 95, leaving a four-pixel
                            ' margin to the outer edge inside the native 3D border.
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)
                        Else
                            ' A one-pixel pen draws a rectangle one pixel wider and taller than
                            ' its size. So for a 200 by 100 panel, a size of 199 by 99 puts the
                            ' right and bottom lines on pixel column 199 and row 99, the last
                            ' visible ones.
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)
                        End If
                    End If
                Case PanelArt_Enum.Functions

                    If CSGroundControlStyles.PanelStyle.Panel_FunctionNormal.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_FunctionNormal.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_FunctionNormal.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)
                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)
                        End If


                    End If

                Case PanelArt_Enum.Functions_Highlighted

                    If CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedNormal.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedNormal.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_FunctionHighlightedNormal.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)

                        End If


                    End If
                ' Whether a line is drawn at all depends on Panel_BackGroundNormal.BorderStyle.
                ' When _BackGroundActive is set, the colour and the Fixed3D check then come from
                ' Panel_BackGroundActive instead.
                Case PanelArt_Enum.Background

                    If CSGroundControlStyles.PanelStyle.Panel_BackGroundNormal.BorderStyle <> BorderStyle.None Then

                        ' The background colour stays the normal one, set by SetCsStyle. Only the
                        ' border line tracks the active flag.
                        If _BackGroundActive = True Then

                            mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundActive.BorderColor

                            If CSGroundControlStyles.PanelStyle.Panel_BackGroundActive.BorderStyle = BorderStyle.Fixed3D Then

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                            Else

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)

                            End If

                        Else

                            mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundNormal.BorderColor

                            If CSGroundControlStyles.PanelStyle.Panel_BackGroundNormal.BorderStyle = BorderStyle.Fixed3D Then

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                            Else

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)

                            End If

                        End If


                    End If

                ' Same pattern as Background. Panel_BackGroundHighlighted decides whether to draw,
                ' and Panel_BackGroundHighlightedActive supplies the colour and shape while the
                ' flag is set.
                Case PanelArt_Enum.Background_Highlighted

                    If CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlighted.BorderStyle <> BorderStyle.None Then

                        If _BackGroundActive = True Then

                            mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlightedActive.BorderColor

                            If CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlightedActive.BorderStyle = BorderStyle.Fixed3D Then

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                            Else

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)

                            End If

                        Else

                            mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlighted.BorderColor

                            If CSGroundControlStyles.PanelStyle.Panel_BackGroundHighlighted.BorderStyle = BorderStyle.Fixed3D Then

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                            Else

                                e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)

                            End If

                        End If


                    End If

                Case PanelArt_Enum.GlobalBackground

                    If CSGroundControlStyles.PanelStyle.Panel_BackGroundGlobal.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundGlobal.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_BackGroundGlobal.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)


                        End If

                    End If

                Case PanelArt_Enum.LoginBackground

                    If CSGroundControlStyles.PanelStyle.Panel_BackGroundLogin.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundLogin.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_BackGroundLogin.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)


                        End If

                    End If

                Case PanelArt_Enum.ErrorBackground

                    If CSGroundControlStyles.PanelStyle.Panel_BackGroundError.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundError.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_BackGroundError.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)


                        End If

                    End If

                Case PanelArt_Enum.ErrorFunctions


                    If CSGroundControlStyles.PanelStyle.Panel_FunctionError.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_FunctionError.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_FunctionError.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)


                        End If

                    End If
                Case PanelArt_Enum.MessageBoxBackground

                    If CSGroundControlStyles.PanelStyle.Panel_BackGroundMessageBox.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_BackGroundMessageBox.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_BackGroundMessageBox.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)


                        End If

                    End If

                Case PanelArt_Enum.MessageBoxFunctions

                    If CSGroundControlStyles.PanelStyle.Panel_FunctionMessageBox.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_FunctionMessageBox.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_FunctionMessageBox.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)


                        End If

                    End If

                ' SetCsStyle has no FilterBackground case, so this kind keeps the panel's existing
                ' BackColor and native border. Only this line, taken from Panel_FilterSelection,
                ' reflects the kind.
                Case PanelArt_Enum.FilterBackground

                    If CSGroundControlStyles.PanelStyle.Panel_FilterSelection.BorderStyle <> BorderStyle.None Then

                        mypen.Color = CSGroundControlStyles.PanelStyle.Panel_FilterSelection.BorderColor

                        If CSGroundControlStyles.PanelStyle.Panel_FilterSelection.BorderStyle = BorderStyle.Fixed3D Then
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 5, Me.Height - 5)

                        Else
                            e.Graphics.DrawRectangle(mypen, 0, 0, Me.Width - 1, Me.Height - 1)


                        End If

                    End If

            End Select

            End Using

        Catch ex As Exception

            ' Logging is wrapped in its own Try so that a failure to create the folder or write
            ' the file cannot replace the original paint exception.
            Try

                If Not IO.Directory.Exists(Application.StartupPath + "\OnPaintErr") Then
                    IO.Directory.CreateDirectory(Application.StartupPath + "\OnPaintErr")
                End If

                ' Appends one line per failure, made of the current time, the exception's full
                ' type name and its message, to a text file under the application's start folder.
                ' The folder is created first if it is missing.
                IO.File.AppendAllText(Application.StartupPath + "\OnPaintErr\CSGroundControls_CSPanel_MePaint.txt", Now.ToString() + ": " + ex.GetType().FullName + " " + ex.Message + vbCrLf)

            Catch exc As Exception


            End Try

            ' After logging, the exception is passed on to the WinForms paint machinery, so paint
            ' errors still surface to the caller.
            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' Repaints the whole panel after every size change. The border rectangle is computed from
    ''' Width and Height, and without this the lines drawn for the old size could remain.
    ''' </summary>
    Private Sub CSPanel_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        Me.Refresh()


    End Sub

    ''' <summary>
    ''' Repaints after thumb releases and line or page steps, so the border is redrawn over content
    ''' that moved. ThumbTrack, First, Last and EndScroll events do not trigger a repaint.
    ''' </summary>
    Private Sub Me_Scroll(sender As Object, e As ScrollEventArgs) Handles Me.Scroll
        If e.Type = ScrollEventType.ThumbPosition Or e.Type = ScrollEventType.SmallIncrement Or
            e.Type = ScrollEventType.SmallDecrement Or
            e.Type = ScrollEventType.LargeIncrement Or
            e.Type = ScrollEventType.LargeDecrement Then

            Me.Refresh()

        End If
    End Sub
End Class
