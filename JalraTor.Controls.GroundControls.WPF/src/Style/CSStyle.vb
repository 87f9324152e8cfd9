' Builds WPF styles for CSButton out of button style descriptions based on System.Drawing fonts
' and colours. CSStyle is the common base: a load step puts styles into a ResourceDictionary, and
' a scale step adjusts the stored descriptions. The generic variants add AddStyle, which turns the
' setter list from GetSetters into a Style stored under a string key. CSButtonStyle holds seven
' ButtonStyle variants with defaults set in its constructor, and LoadStyle turns them into
' MultiTrigger setter groups on one implicit style keyed by the CSButton type. Setter values are
' computed when that style is built, so Scale only affects styles loaded after it runs.
Imports System.Windows
Imports System.Drawing
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Namespace Style

#Region "Style"

    ''' <summary>
    ''' Non-generic root, so callers can hold any style set and call LoadStyle and Scale without
    ''' knowing its description type.
    ''' </summary>
    <Serializable>
    Public MustInherit Class CSStyle

        ''' <summary>
        ''' Implementations add their styles to Resources; because it is ByRef, an implementation
        ''' could also replace the dictionary the caller holds.
        ''' </summary>
        Public MustOverride Sub LoadStyle(ByRef Resources As ResourceDictionary)

        ''' <summary>
        ''' Implementations adjust their stored style descriptions by the factor ScaleValue.
        ''' </summary>
        Public MustOverride Sub Scale(ScaleValue As Single)

    End Class

    ''' <summary>
    ''' Adds one description type T and a helper that turns a single T into a Style stored under a
    ''' string key.
    ''' </summary>
    <Serializable>
    Public MustInherit Class CSStyle(Of T)
        Inherits CSStyle
        Public MustOverride Overrides Sub LoadStyle(ByRef Resources As ResourceDictionary)

        ''' <summary>
        ''' Subclasses map one T to the WPF setters that express it; AddStyle copies them into a new
        ''' Style in the order returned.
        ''' </summary>
        Protected MustOverride Function GetSetters(Style As T) As IEnumerable(Of Setter)

        ''' <summary>
        ''' Each guard returns silently: a null dictionary, an empty or whitespace key, or a null
        ''' style adds nothing and raises no error.
        ''' </summary>
        Public Overridable Sub AddStyle(ByRef Resources As ResourceDictionary, ResourceKey As String, Style As T)

            If Resources Is Nothing Then
                Exit Sub
            End If

            If String.IsNullOrWhiteSpace(ResourceKey) = True Then
                Exit Sub
            End If

            If Style Is Nothing Then
                Exit Sub
            End If

            ' No TargetType is given and the key is a string, so this Style is never applied
            ' implicitly by type; an element must reference it by ResourceKey.
            Dim _Style As New Windows.Style

            For Each _Setter In GetSetters(Style)

                _Style.Setters.Add(_Setter)
            Next

            ' Add rejects a key that is already present, so a second AddStyle call with the same
            ' key fails instead of replacing the first style.
            Resources.Add(ResourceKey, _Style)


        End Sub

        Public MustOverride Overrides Sub Scale(ScaleValue As Single)

    End Class

    ''' <summary>
    ''' Same pattern for two description types. Overload resolution picks AddStyle and GetSetters by
    ''' the static type of Style, so T and T2 must differ for calls to resolve.
    ''' </summary>
    <Serializable>
    Public MustInherit Class CSStyle(Of T, T2)
        Inherits CSStyle
        Public MustOverride Overrides Sub LoadStyle(ByRef Resources As ResourceDictionary)

        Protected MustOverride Function GetSetters(Style As T) As IEnumerable(Of Setter)
        Protected MustOverride Function GetSetters(Style As T2) As IEnumerable(Of Setter)

        Public Overridable Sub AddStyle(ByRef Resources As ResourceDictionary, ResourceKey As String, Style As T)

            If Resources Is Nothing Then
                Exit Sub
            End If

            If String.IsNullOrWhiteSpace(ResourceKey) = True Then
                Exit Sub
            End If

            If Style Is Nothing Then
                Exit Sub
            End If

            Dim _Style As New Windows.Style

            For Each _Setter In GetSetters(Style)

                _Style.Setters.Add(_Setter)
            Next

            Resources.Add(ResourceKey, _Style)


        End Sub

        ''' <summary>
        ''' Twin of the T overload, with the same silent guards and the same duplicate-key
        ''' behaviour.
        ''' </summary>
        Public Overridable Sub AddStyle(ByRef Resources As ResourceDictionary, ResourceKey As String, Style As T2)

            If Resources Is Nothing Then
                Exit Sub
            End If

            If String.IsNullOrWhiteSpace(ResourceKey) = True Then
                Exit Sub
            End If

            If Style Is Nothing Then
                Exit Sub
            End If

            Dim _Style As New Windows.Style

            For Each _Setter In GetSetters(Style)

                _Style.Setters.Add(_Setter)
            Next

            Resources.Add(ResourceKey, _Style)


        End Sub

        Public MustOverride Overrides Sub Scale(ScaleValue As Single)

    End Class

#End Region

#Region "CSButton"

    ''' <summary>
    ''' Concrete style set for CSButton, with one ButtonStyle for each combination of button kind
    ''' and state that the triggers in _LoadStyle distinguish.
    ''' </summary>
    <Serializable>
    Public Class CSButtonStyle
        Inherits CSStyle(Of JalraTor.Style.ButtonStyle)

#Region "Contructor"


        Public Sub New()
            MyBase.New()

            ' All seven defaults share the background 85,89,134 and differ in font, foreground and
            ' alignment. Functions and sub-options use Verdana 6.75; options use Verdana 8 bold in
            ' points.
            Me.Button_Function = New JalraTor.Style.ButtonStyle With {.Font = New Drawing.Font("Verdana", 6.75F), .BackColor = Drawing.Color.FromArgb(85, 89, 134), .ForeColor = Drawing.Color.White, .TextAlign = ContentAlignment.MiddleCenter}

            Me.Button_OptionNormal = New JalraTor.Style.ButtonStyle With {.Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold, GraphicsUnit.Point), .BackColor = Drawing.Color.FromArgb(85, 89, 134), .ForeColor = Drawing.Color.White, .TextAlign = ContentAlignment.MiddleLeft}
            Me.Button_OptionActive = New JalraTor.Style.ButtonStyle With {.Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold, GraphicsUnit.Point), .BackColor = Drawing.Color.FromArgb(85, 89, 134), .ForeColor = Drawing.Color.FromArgb(255, 205, 99), .TextAlign = ContentAlignment.MiddleLeft}
            ' Only this variant uses TopLeft text alignment; the others use MiddleLeft, or
            ' MiddleCenter for functions.
            Me.Button_OptionExistingRecords = New JalraTor.Style.ButtonStyle With {.Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold, GraphicsUnit.Point), .BackColor = Drawing.Color.FromArgb(85, 89, 134), .ForeColor = Drawing.Color.FromArgb(255, 255, 128), .TextAlign = ContentAlignment.TopLeft}

            Me.Button_OptionSubNormal = New JalraTor.Style.ButtonStyle With {.Font = New Drawing.Font("Verdana", 6.75F), .BackColor = Drawing.Color.FromArgb(85, 89, 134), .ForeColor = Drawing.Color.White, .TextAlign = ContentAlignment.MiddleLeft}
            Me.Button_OptionSubActive = New JalraTor.Style.ButtonStyle With {.Font = New Drawing.Font("Verdana", 6.75F), .BackColor = Drawing.Color.FromArgb(85, 89, 134), .ForeColor = Drawing.Color.Orange, .TextAlign = ContentAlignment.MiddleLeft}
            Me.Button_OptionSubExistingRecords = New JalraTor.Style.ButtonStyle With {.Font = New Drawing.Font("Verdana", 6.75F), .BackColor = Drawing.Color.FromArgb(85, 89, 134), .ForeColor = Drawing.Color.Yellow, .TextAlign = ContentAlignment.MiddleLeft}
        End Sub

#End Region

#Region "GetSetter"


        ''' <summary>
        ''' Builds the font, colour and content-alignment setters for one variant, without padding
        ''' or margin, because those sit on the base style in _LoadStyle. Style and its Font are
        ''' read without checks, so neither may be Nothing. Every value is computed now, from the
        ''' font and colours the variant holds at this moment.
        ''' </summary>
        Protected Function _GetSetters(Style As JalraTor.Style.ButtonStyle) As IEnumerable(Of Setter)
            Dim _Setters As New List(Of Setter)

            _Setters.Add(New Setter() With {.Property = CSButton.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Style.Font.FontFamily)})
            _Setters.Add(New Setter() With {.Property = CSButton.FontSizeProperty, .Value = GetFontSizeByFontSize(Style.Font.Size)})
            _Setters.Add(New Setter() With {.Property = CSButton.FontWeightProperty, .Value = If(Style.Font.Bold, FontWeights.Bold, FontWeights.Normal)})
            _Setters.Add(New Setter() With {.Property = CSButton.FontStyleProperty, .Value = GetFontStyleByFontStyle(Style.Font.Style)})

            _Setters.Add(New Setter() With {.Property = CSButton.BackgroundProperty, .Value = GetBrushByColor(Style.BackColor)})
            _Setters.Add(New Setter() With {.Property = CSButton.ForegroundProperty, .Value = GetBrushByColor(Style.ForeColor)})

            _Setters.Add(New Setter() With {.Property = CSButton.VerticalContentAlignmentProperty, .Value = GetVerticalContentAlignmentByTextAlign(Style.TextAlign)})
            _Setters.Add(New Setter() With {.Property = CSButton.HorizontalContentAlignmentProperty, .Value = GetHorizontalContentAlignmentByTextAlign(Style.TextAlign)})

            Return _Setters
        End Function

        ''' <summary>
        ''' Same setters as _GetSetters, preceded by padding 5,2.5,5,2.5 and margin 5, for
        ''' standalone styles built through AddStyle.
        ''' </summary>
        Protected Overrides Function GetSetters(Style As JalraTor.Style.ButtonStyle) As IEnumerable(Of Setter)
            Dim _Setters As New List(Of Setter)

            _Setters.Add(New Setter() With {.Property = CSButton.PaddingProperty, .Value = New Thickness(5, 2.5, 5, 2.5)})
            _Setters.Add(New Setter() With {.Property = CSButton.MarginProperty, .Value = New Thickness(5)})

            _Setters.Add(New Setter() With {.Property = CSButton.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Style.Font.FontFamily)})
            _Setters.Add(New Setter() With {.Property = CSButton.FontSizeProperty, .Value = GetFontSizeByFontSize(Style.Font.Size)})
            _Setters.Add(New Setter() With {.Property = CSButton.FontWeightProperty, .Value = If(Style.Font.Bold, FontWeights.Bold, FontWeights.Normal)})
            _Setters.Add(New Setter() With {.Property = CSButton.FontStyleProperty, .Value = GetFontStyleByFontStyle(Style.Font.Style)})

            _Setters.Add(New Setter() With {.Property = CSButton.BackgroundProperty, .Value = GetBrushByColor(Style.BackColor)})
            _Setters.Add(New Setter() With {.Property = CSButton.ForegroundProperty, .Value = GetBrushByColor(Style.ForeColor)})

            _Setters.Add(New Setter() With {.Property = CSButton.VerticalContentAlignmentProperty, .Value = GetVerticalContentAlignmentByTextAlign(Style.TextAlign)})
            _Setters.Add(New Setter() With {.Property = CSButton.HorizontalContentAlignmentProperty, .Value = GetHorizontalContentAlignmentByTextAlign(Style.TextAlign)})

            Return _Setters
        End Function


#End Region

#Region "Load"

        ''' <summary>
        ''' Builds one implicit style keyed by the CSButton type, so it applies to every CSButton in
        ''' the dictionary's scope that has no explicit style.
        ''' </summary>
        Public Sub _LoadStyle(ByRef Resources As ResourceDictionary)

            If Resources Is Nothing Then Exit Sub

            Dim _ControlType As Type = GetType(CSButton)

            ' An existing entry is kept, so a second load, for example after Scale, does not
            ' replace the earlier style.
            If Resources.Contains(_ControlType) = True Then Exit Sub

            Dim _Style As New Windows.Style(_ControlType)

            ' Padding and margin are fixed for every kind here; the triggers only switch font,
            ' colours and alignment.
            _Style.Setters.Add(New Setter() With {.Property = CSButton.PaddingProperty, .Value = New Thickness(5, 2.5, 5, 2.5)})
            _Style.Setters.Add(New Setter() With {.Property = CSButton.MarginProperty, .Value = New Thickness(5)})

            ' When several triggers set the same property, WPF lets the one added later to
            ' Triggers win, so the order of the following Add calls decides the look whenever more
            ' than one trigger matches.
            Dim TriggerOptionActive As New MultiTrigger()
            TriggerOptionActive.Conditions.Add(New Condition(CSButton.ButtonArtProperty, enumButtonArt.Options))
            TriggerOptionActive.Conditions.Add(New Condition(CSButton.ButtonOptionActiveClickProperty, True))

            For Each _Setter In _GetSetters(Button_OptionActive)
                TriggerOptionActive.Setters.Add(_Setter)
            Next

            _Style.Triggers.Add(TriggerOptionActive)

            ' Matches every inactive options button whatever its record count; the next trigger
            ' overrides it when the count is zero.
            Dim TriggerOptionExistingRecords As New MultiTrigger()
            TriggerOptionExistingRecords.Conditions.Add(New Condition(CSButton.ButtonArtProperty, enumButtonArt.Options))
            TriggerOptionExistingRecords.Conditions.Add(New Condition(CSButton.ButtonOptionActiveClickProperty, False))

            For Each _Setter In _GetSetters(Button_OptionExistingRecords)
                TriggerOptionExistingRecords.Setters.Add(_Setter)
            Next

            _Style.Triggers.Add(TriggerOptionExistingRecords)

            ' Example: ButtonArt Options, not active, ExistingRecords 0 matches both this trigger
            ' and the previous one. This one was added later, so its setters win and give white
            ' text aligned MiddleLeft instead of the TopLeft, light-yellow look. With
            ' ExistingRecords 3, only the previous trigger applies.
            Dim TriggerOption As New MultiTrigger()
            TriggerOption.Conditions.Add(New Condition(CSButton.ButtonArtProperty, enumButtonArt.Options))
            TriggerOption.Conditions.Add(New Condition(CSButton.ButtonOptionActiveClickProperty, False))
            TriggerOption.Conditions.Add(New Condition(CSButton.ExistingRecordsProperty, 0L))

            For Each _Setter In _GetSetters(Button_OptionNormal)
                TriggerOption.Setters.Add(_Setter)
            Next

            _Style.Triggers.Add(TriggerOption)

            ' Function buttons depend only on ButtonArt, so active state and record count do not
            ' change their look.
            Dim TriggerFunctions As New MultiTrigger()
            TriggerFunctions.Conditions.Add(New Condition(CSButton.ButtonArtProperty, enumButtonArt.Functions))

            For Each _Setter In _GetSetters(Button_Function)
                TriggerFunctions.Setters.Add(_Setter)
            Next

            _Style.Triggers.Add(TriggerFunctions)

            ' Sub-options repeat the three option triggers in the same order, using the smaller,
            ' non-bold sub-option variants.
            Dim TriggerSubOptionActive As New MultiTrigger()
            TriggerSubOptionActive.Conditions.Add(New Condition(CSButton.ButtonArtProperty, enumButtonArt.SubOptions))
            TriggerSubOptionActive.Conditions.Add(New Condition(CSButton.ButtonOptionActiveClickProperty, True))

            For Each _Setter In _GetSetters(Button_OptionSubActive)
                TriggerSubOptionActive.Setters.Add(_Setter)
            Next

            _Style.Triggers.Add(TriggerSubOptionActive)

            Dim TriggerSubOptionExistingRecords As New MultiTrigger()
            TriggerSubOptionExistingRecords.Conditions.Add(New Condition(CSButton.ButtonArtProperty, enumButtonArt.SubOptions))
            TriggerSubOptionExistingRecords.Conditions.Add(New Condition(CSButton.ButtonOptionActiveClickProperty, False))

            For Each _Setter In _GetSetters(Button_OptionSubExistingRecords)
                TriggerSubOptionExistingRecords.Setters.Add(_Setter)
            Next

            _Style.Triggers.Add(TriggerSubOptionExistingRecords)

            ' Added after the records trigger so that, with no records, the normal sub-option look
            ' wins.
            Dim TriggerSubOption As New MultiTrigger()
            TriggerSubOption.Conditions.Add(New Condition(CSButton.ButtonArtProperty, enumButtonArt.SubOptions))
            TriggerSubOption.Conditions.Add(New Condition(CSButton.ButtonOptionActiveClickProperty, False))
            TriggerSubOption.Conditions.Add(New Condition(CSButton.ExistingRecordsProperty, 0L))

            For Each _Setter In _GetSetters(Button_OptionSubNormal)
                TriggerSubOption.Setters.Add(_Setter)
            Next

            _Style.Triggers.Add(TriggerSubOption)
            ' The style is stored only after all triggers are in place, under the type key checked
            ' at the start.
            Resources.Add(_ControlType, _Style)

        End Sub

        ''' <summary>
        ''' Public entry point; it checks for null and hands over to _LoadStyle, which also skips
        ''' the work if the type key already exists.
        ''' </summary>
        Public Overrides Sub LoadStyle(ByRef Resources As ResourceDictionary)

            If Resources Is Nothing Then
                Exit Sub
            End If

            Me._LoadStyle(Resources)

        End Sub

#End Region

#Region "Scale"

        ''' <summary>
        ''' Replaces only the Font of one variant, and a variant set to Nothing is skipped. When a
        ''' property is passed ByRef, Visual Basic copies the reference back into that property
        ''' after the call.
        ''' </summary>
        Private Sub _Scale(ScaleValue As Single, ByRef _Style As JalraTor.Style.ButtonStyle)
            If _Style Is Nothing Then
                Exit Sub
            End If

            ' ScaleFont supplies the font to store; colours and alignment stay unchanged.
            _Style.Font = ScaleFont(ScaleValue, _Style.Font)

        End Sub

        ''' <summary>
        ''' Scales all seven variants in place. Setter values are computed in _LoadStyle and an
        ''' existing type key is never replaced, so this must run before LoadStyle for the new sizes
        ''' to reach the style.
        ''' </summary>
        Public Overrides Sub Scale(ScaleValue As Single)

            Me._Scale(ScaleValue, Button_OptionActive)
            Me._Scale(ScaleValue, Button_OptionExistingRecords)
            Me._Scale(ScaleValue, Button_OptionNormal)

            Me._Scale(ScaleValue, Button_Function)

            Me._Scale(ScaleValue, Button_OptionSubActive)
            Me._Scale(ScaleValue, Button_OptionSubExistingRecords)
            Me._Scale(ScaleValue, Button_OptionSubNormal)

        End Sub


#End Region

#Region "Properties"

        ''' <summary>
        ''' String keys, one per button kind and state: options and sub-options each as active,
        ''' inactive with records and inactive without records, plus functions.
        ''' </summary>
        Public Const ResourceKey_Options_Activ As String = "Button_Options_Activ"
        Public Const ResourceKey_Options_NotActiv_ExistRecords As String = "Button_Options_NotActiv_ExistRecords"
        Public Const ResourceKey_Options_NotActiv_NotExistRecords As String = "Button_Options_NotActiv_NotExistRecords"

        Public Const ResourceKey_Functions As String = "Button_Functions"

        Public Const ResourceKey_SubOptions_Activ As String = "Button_SubOptions_Activ"
        Public Const ResourceKey_SubOptions_NotActiv_ExistRecords As String = "Button_SubOptions_NotActiv_ExistRecords"
        Public Const ResourceKey_SubOptions_NotActiv_NotExistRecords As String = "Button_SubOptions_NotActiv_NotExistRecords"


        ''' <summary>
        ''' Category and Description group and describe the property in a property grid; this
        ''' variant is used for every button whose ButtonArt is Functions.
        ''' </summary>
        <Category("Button")>
        <Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
        Public Property Button_Function As JalraTor.Style.ButtonStyle

        ''' <summary>
        ''' Used when ButtonArt is Options, the button is not active and ExistingRecords is 0.
        ''' </summary>
        <Category("Button")>
        <Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
        Public Property Button_OptionNormal As JalraTor.Style.ButtonStyle

        ''' <summary>
        ''' Used for Options buttons whose ButtonOptionActiveClick is True, whatever their record
        ''' count.
        ''' </summary>
        <Category("Button")>
        <Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
        Public Property Button_OptionActive As JalraTor.Style.ButtonStyle

        ''' <summary>
        ''' Used for inactive Options buttons, unless the normal trigger takes over when there are
        ''' zero records.
        ''' </summary>
        <Category("Button")>
        <Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
        Public Property Button_OptionExistingRecords As JalraTor.Style.ButtonStyle

        ''' <summary>
        ''' Sub-option counterpart of Button_OptionNormal, applied when ExistingRecords is 0 and the
        ''' button is not active.
        ''' </summary>
        <Category("Button")>
        <Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
        Public Property Button_OptionSubNormal As JalraTor.Style.ButtonStyle

        ''' <summary>
        ''' Sub-option counterpart of Button_OptionActive; its default foreground is orange.
        ''' </summary>
        <Category("Button")>
        <Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
        Public Property Button_OptionSubActive As JalraTor.Style.ButtonStyle

        ''' <summary>
        ''' Sub-option counterpart of Button_OptionExistingRecords; its default foreground is
        ''' yellow, aligned MiddleLeft rather than TopLeft.
        ''' </summary>
        <Category("Button")>
        <Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
        Public Property Button_OptionSubExistingRecords As JalraTor.Style.ButtonStyle

#End Region


    End Class

#End Region

End Namespace
