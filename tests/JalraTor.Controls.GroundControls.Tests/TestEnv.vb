Imports System.Globalization
Imports System.Threading
Imports JalraTor.Language
Imports JalraTor.Shared.SharedFunctionLanguage
Imports JalraTor.Style

''' <summary>
''' The program's German language and default style, a shown form to host controls, and the
''' handling of modal dialogs the code under test opens.
''' </summary>
Friend Module TestEnv

    Private _Ready As Boolean = False

    Friend ReadOnly Property Folder As String = Path.Combine(Path.GetTempPath(), "JalraTor002Tests_" & Process.GetCurrentProcess().Id)

    Friend ReadOnly Property German As New CultureInfo("de-DE")

    Friend Sub Init()
        Thread.CurrentThread.CurrentCulture = German
        If _Ready Then Return
        ' As the program's start does, before the first control is made.
        Application.EnableVisualStyles()
        Directory.CreateDirectory(Folder)
        Dim sBin As String = Path.GetDirectoryName(GetType(TestEnv).Assembly.Location)
        CSLanguageInit.CSlanguage = LanguageOptions.Load(Path.Combine(sBin, "Setup", "CSBin", "CsLanguage", "Deutsch.cslanguage"))
        Assert.NotNull(CSLanguageInit.CSlanguage)
        StyleSheetOptions.CSStyle = StyleSheetOptions.LoadStyle()
        CSGroundControlStyles.StylePath = Path.Combine(Folder, "CsStyle")
        Directory.CreateDirectory(CSGroundControlStyles.StylePath)
        CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.ci = German
        _Ready = True
    End Sub

    ''' <summary>
    ''' A shown form; controls added to it get their handles and layout.
    ''' </summary>
    Friend Function NewForm() As Form
        Init()
        Dim oForm As New Form With {.Size = New Size(800, 600), .StartPosition = FormStartPosition.Manual, .Location = New Point(0, 0), .ShowInTaskbar = False}
        oForm.Show()
        Application.DoEvents()
        Return oForm
    End Function

    ''' <summary>
    ''' Runs Act on the first shown form of type T that opens while Run runs (Run typically calls
    ''' ShowDialog). A dialog still open after 15 s is closed, so a test can fail instead of hang.
    ''' </summary>
    Friend Function WithDialog(Of T As Form, TResult)(Act As Action(Of T), Run As Func(Of TResult)) As TResult
        Dim dStart As Date = Date.Now
        Dim bDone As Boolean = False
        Dim oTimer As New Windows.Forms.Timer With {.Interval = 30}
        AddHandler oTimer.Tick, Sub()
                                    Dim oDialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                    If oDialog IsNot Nothing AndAlso Not bDone Then
                                        bDone = True
                                        oTimer.Stop()
                                        Act(oDialog)
                                    ElseIf (Date.Now - dStart).TotalSeconds > 15 Then
                                        oTimer.Stop()
                                        For Each oOpen As T In Application.OpenForms.OfType(Of T)().ToList()
                                            oOpen.Close()
                                        Next
                                    End If
                                End Sub
        oTimer.Start()
        Try
            Return Run()
        Finally
            oTimer.Stop()
            oTimer.Dispose()
            Assert.True(bDone, "no " & GetType(T).Name & " was shown")
        End Try
    End Function

    ''' <summary>
    ''' Runs Run; a shown form of type T for which Stuck answers True is closed (e.g. a dialog
    ''' left open with an error), and so is any still open after 15 s.
    ''' </summary>
    Friend Sub CloseWhen(Of T As Form)(Stuck As Func(Of T, Boolean), Run As Action)
        Dim dStart As Date = Date.Now
        Dim oTimer As New Windows.Forms.Timer With {.Interval = 30}
        AddHandler oTimer.Tick, Sub()
                                    For Each oOpen As T In Application.OpenForms.OfType(Of T)().Where(Function(f) f.Visible).ToList()
                                        If Stuck(oOpen) OrElse (Date.Now - dStart).TotalSeconds > 15 Then oOpen.Close()
                                    Next
                                End Sub
        oTimer.Start()
        Try
            Run()
        Finally
            oTimer.Stop()
            oTimer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The window messages of a click at At in Target, as the window system passes them on:
    ''' the button goes down, then up. Right for the right button.
    ''' </summary>
    Friend Function Click(Target As Control, At As Point, Optional Right As Boolean = False) As Message()
        Dim oAt As New IntPtr(At.Y * &H10000 + At.X)
        Return {Message.Create(Target.Handle, If(Right, &H204, &H201), New IntPtr(If(Right, 2, 1)), oAt),
                Message.Create(Target.Handle, If(Right, &H205, &H202), IntPtr.Zero, oAt)}
    End Function

    Friend Function Find(Of T As Control)(Parent As Control, Name As String) As T
        Return DirectCast(Parent.Controls.Find(Name, True).Single(), T)
    End Function

    ''' <summary>
    ''' The value of a non-public field of the object (for the controls' own tooltips and menus).
    ''' </summary>
    Friend Function Field(Of T)(Owner As Object, Name As String) As T
        Dim oType As Type = Owner.GetType()
        Dim eFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly
        While oType IsNot Nothing
            ' A WithEvents field is stored as _Name behind a property Name.
            Dim oField = If(oType.GetField(Name, eFlags), oType.GetField("_" & Name, eFlags))
            If oField IsNot Nothing Then Return DirectCast(oField.GetValue(Owner), T)
            oType = oType.BaseType
        End While
        Throw New MissingFieldException(Owner.GetType().Name, Name)
    End Function

    ''' <summary>
    ''' A bitmap of the given width, so that images of a style can be told apart.
    ''' </summary>
    Friend Function Pic(Width As Integer) As Bitmap
        Return New Bitmap(Width, 1)
    End Function

    Friend Function NewImageStyle(Enabled As Integer, Disabled As Integer, Clicked As Integer) As ImageStyle
        Return New ImageStyle With {.Enabled = Pic(Enabled), .Disabled = Pic(Disabled), .Clicked = Pic(Clicked)}
    End Function

End Module
