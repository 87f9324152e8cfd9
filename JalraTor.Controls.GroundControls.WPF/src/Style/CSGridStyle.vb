' Holds seventeen named panel styles, each a back colour and a border colour, and publishes them
' as WPF resources under fixed string keys. The constructor gives every property a default colour
' pair, and a caller may replace any of them before LoadStyle runs. LoadStyle pairs each property
' with the constant key of the same text and passes both to the inherited AddStyle. GetSetters
' overrides the base hook that turns one PanelStyle into WPF setters.
Imports System.ComponentModel
Imports System.Windows
Imports JalraTor.Common.WPF.Style
Imports JalraTor.Common.WPF
Imports JalraTor.Style

Namespace Style
''' <summary>
''' Serializable lets the whole set of panel styles be stored and restored as one object. The
''' generic argument fixes PanelStyle as the type that GetSetters receives.
''' </summary>
<Serializable()> Public Class CSGridStyle
    Inherits CSStyle(Of PanelStyle)

    ''' <summary>
    ''' Gives each of the seventeen properties a non-null default, so LoadStyle only passes Nothing
    ''' if a caller later sets a property to Nothing. Normal states fill with 221,222,231 and
    ''' highlighted states with 167,169,188. The active background variants keep the same fill and
    ''' change only the border, e.g. BackGroundActive is BackGroundNormal with a 255,205,99 border.
    ''' FromArgb with three arguments yields fully opaque colours.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        With Me
            Panel_Normal = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(221, 222, 231),
                .BorderColor = Drawing.Color.White
            }

            Panel_BackGroundGlobal = New PanelStyle With {
                .BackColor = Drawing.Color.White,
                .BorderColor = Drawing.Color.White
            }

            Panel_BackGroundNormal = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(221, 222, 231),
                .BorderColor = Drawing.Color.White
            }

            Panel_BackGroundHighlighted = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(167, 169, 188),
                .BorderColor = Drawing.Color.White
            }

            Panel_BackGroundActive = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(221, 222, 231),
                .BorderColor = Drawing.Color.FromArgb(255, 205, 99)
            }

            ' Combines the highlighted fill with a 251,132,5 border. The same value is the fill of
            ' Panel_FunctionHighlightedActive, so both highlighted-active styles share one accent.
            Panel_BackGroundHighlightedActive = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(167, 169, 188),
                .BorderColor = Drawing.Color.FromArgb(251, 132, 5)
            }

            Panel_OptionNormal = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(221, 222, 231),
                .BorderColor = Drawing.Color.Black
            }

            ' Function panels start with a Transparent fill, so whatever lies behind the panel
            ' shows through. The active variant below swaps in an opaque 255,205,99 fill. Every
            ' function variant keeps a black border.
            Panel_FunctionNormal = New PanelStyle With {
                .BackColor = Drawing.Color.Transparent,
                .BorderColor = Drawing.Color.Black
            }

            Panel_FunctionActive = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(255, 205, 99),
                .BorderColor = Drawing.Color.Black
            }

            Panel_FunctionHighlightedNormal = New PanelStyle With {
                .BackColor = Drawing.Color.Transparent,
                .BorderColor = Drawing.Color.Black
            }

            Panel_FunctionHighlightedActive = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(251, 132, 5),
                .BorderColor = Drawing.Color.Black
            }

            Panel_BackGroundLogin = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(221, 222, 231),
                .BorderColor = Drawing.Color.FromArgb(85, 89, 134)
            }

            Panel_BackGroundMessageBox = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(167, 169, 188),
                .BorderColor = Drawing.Color.Black
            }

            Panel_FunctionMessageBox = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(167, 169, 188),
                .BorderColor = Drawing.Color.Black
            }

            Panel_BackGroundError = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(167, 169, 188),
                .BorderColor = Drawing.Color.Black
            }

            Panel_FunctionError = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(167, 169, 188),
                .BorderColor = Drawing.Color.Black
            }

            Panel_FilterSelection = New PanelStyle With {
                .BackColor = Drawing.Color.FromArgb(85, 89, 134),
                .BorderColor = Drawing.Color.Black
            }

        End With
    End Sub

#Region "Resource Keys"
    ''' <summary>
    ''' Each key holds exactly the text of its property's name. Consumers look resources up by this
    ''' string, not by the property, so renaming a property leaves its key unchanged unless the
    ''' constant is edited too.
    ''' </summary>
    Public Const ResourceKey_Panel_Normal As String = "Panel_Normal"
    Public Const ResourceKey_Panel_BackGroundGlobal As String = "Panel_BackGroundGlobal"
    Public Const ResourceKey_Panel_BackGroundNormal As String = "Panel_BackGroundNormal"
    Public Const ResourceKey_Panel_BackGroundHighlighted As String = "Panel_BackGroundHighlighted"
    Public Const ResourceKey_Panel_BackGroundActive As String = "Panel_BackGroundActive"
    Public Const ResourceKey_Panel_BackGroundHighlightedActive As String = "Panel_BackGroundHighlightedActive"
    Public Const ResourceKey_Panel_OptionNormal As String = "Panel_OptionNormal"
    Public Const ResourceKey_Panel_FunctionNormal As String = "Panel_FunctionNormal"
    Public Const ResourceKey_Panel_FunctionActive As String = "Panel_FunctionActive"
    Public Const ResourceKey_Panel_FunctionHighlightedNormal As String = "Panel_FunctionHighlightedNormal"
    Public Const ResourceKey_Panel_FunctionHighlightedActive As String = "Panel_FunctionHighlightedActive"
    Public Const ResourceKey_Panel_BackGroundLogin As String = "Panel_BackGroundLogin"
    Public Const ResourceKey_Panel_BackGroundMessageBox As String = "Panel_BackGroundMessageBox"
    Public Const ResourceKey_Panel_FunctionMessageBox As String = "Panel_FunctionMessageBox"
    Public Const ResourceKey_Panel_BackGroundError As String = "Panel_BackGroundError"
    Public Const ResourceKey_Panel_FunctionError As String = "Panel_FunctionError"
    Public Const ResourceKey_Panel_FilterSelection As String = "Panel_FilterSelection"
#End Region

    ''' <summary>
    ''' Category groups these properties under Panel in a property grid, and Description supplies
    ''' the German help text shown there. The properties are freely settable, so any of them may be
    ''' Nothing, which GetSetters turns into an empty setter list.
    ''' </summary>
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Normal aus.")>
    Public Property Panel_Normal As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Global aus.")>
    Public Property Panel_BackGroundGlobal As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Normal aus.")>
    Public Property Panel_BackGroundNormal As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Hervorgehoben aus.")>
    Public Property Panel_BackGroundHighlighted As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Aktiv aus.")>
    Public Property Panel_BackGroundActive As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Aktiv aus.")>
    Public Property Panel_BackGroundHighlightedActive As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Option Normal aus.")>
    Public Property Panel_OptionNormal As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Normal aus.")>
    Public Property Panel_FunctionNormal As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Aktiv aus.")>
    Public Property Panel_FunctionActive As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Normal aus.")>
    Public Property Panel_FunctionHighlightedNormal As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Aktiv aus.")>
    Public Property Panel_FunctionHighlightedActive As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Login aus.")>
    Public Property Panel_BackGroundLogin As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Message-Box aus.")>
    Public Property Panel_BackGroundMessageBox As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Message-Box aus.")>
    Public Property Panel_FunctionMessageBox As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Error aus.")>
    Public Property Panel_BackGroundError As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Error aus.")>
    Public Property Panel_FunctionError As PanelStyle
    <Category("Panel"), Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Filter Selektions-Box aus.")>
    Public Property Panel_FilterSelection As PanelStyle

#Region "Load Style"

    ''' <summary>
    ''' Registers all seventeen styles in Resources under their constant keys, reading each property
    ''' at the moment of the call. A property replaced afterwards reaches the dictionary only if
    ''' LoadStyle runs again. The calls run in declaration order, which matters only if AddStyle
    ''' reacts to a key that is already present.
    ''' </summary>
    Public Overrides Sub LoadStyle(ByRef Resources As ResourceDictionary)

        AddStyle(Resources, ResourceKey_Panel_Normal, Panel_Normal)
        AddStyle(Resources, ResourceKey_Panel_BackGroundGlobal, Panel_BackGroundGlobal)
        AddStyle(Resources, ResourceKey_Panel_BackGroundNormal, Panel_BackGroundNormal)
        AddStyle(Resources, ResourceKey_Panel_BackGroundHighlighted, Panel_BackGroundHighlighted)
        AddStyle(Resources, ResourceKey_Panel_BackGroundActive, Panel_BackGroundActive)
        AddStyle(Resources, ResourceKey_Panel_BackGroundHighlightedActive, Panel_BackGroundHighlightedActive)
        AddStyle(Resources, ResourceKey_Panel_OptionNormal, Panel_OptionNormal)
        AddStyle(Resources, ResourceKey_Panel_FunctionNormal, Panel_FunctionNormal)
        AddStyle(Resources, ResourceKey_Panel_FunctionActive, Panel_FunctionActive)
        AddStyle(Resources, ResourceKey_Panel_FunctionHighlightedNormal, Panel_FunctionHighlightedNormal)
        AddStyle(Resources, ResourceKey_Panel_FunctionHighlightedActive, Panel_FunctionHighlightedActive)
        AddStyle(Resources, ResourceKey_Panel_BackGroundLogin, Panel_BackGroundLogin)
        AddStyle(Resources, ResourceKey_Panel_BackGroundMessageBox, Panel_BackGroundMessageBox)
        AddStyle(Resources, ResourceKey_Panel_FunctionMessageBox, Panel_FunctionMessageBox)
        AddStyle(Resources, ResourceKey_Panel_BackGroundError, Panel_BackGroundError)
        AddStyle(Resources, ResourceKey_Panel_FunctionError, Panel_FunctionError)
        AddStyle(Resources, ResourceKey_Panel_FilterSelection, Panel_FilterSelection)

    End Sub
#End Region

#Region "Scale"
    Public Overrides Sub Scale(ScaleValue As Single)

    End Sub
#End Region

    ''' <summary>
    ''' Builds the setters for one PanelStyle. A new list is created on every call, so a caller may
    ''' keep or modify the result without affecting later calls.
    ''' </summary>
    Protected Overrides Function GetSetters(Style As PanelStyle) As IEnumerable(Of Setter)

        Dim Result As New List(Of Setter)

        ' A null style yields an empty list rather than an exception, so a property set to Nothing
        ' contributes no setters.
        If Style Is Nothing Then Return Result
        ' Only BackColor becomes a setter. It is converted by GetBrushByColor and applied to
        ' Panel.BackgroundProperty, which targets elements deriving from Panel such as Grid. For
        ' Panel_BackGroundHighlighted the result is a single setter whose value is a brush built
        ' from 167,169,188.
        Result.Add(New Setter With {.Property = System.Windows.Controls.Panel.BackgroundProperty, .Value = GetBrushByColor(Style.BackColor)})

        Return Result
    End Function

End Class
End Namespace
