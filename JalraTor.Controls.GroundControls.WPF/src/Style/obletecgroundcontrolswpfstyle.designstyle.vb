' Turns style settings made of System.Drawing fonts and colors into WPF Style objects and
' registers them in a ResourceDictionary under fixed keys. Each class derives from CSStyle(Of T)
' and supplies LoadStyle, Scale and GetSetters, with the mdlCSStyle helpers mapping fonts and
' colors to WPF values. The combo box class builds one keyed style with triggers for focus and
' disabled. The overlay icon class builds a container style whose own resources carry styles for
' Ellipse and TextBlock, and the text box class adds no resource. Scale swaps in scaled fonts, so
' it has to run before LoadStyle for the resources to show the new sizes.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Shapes

Namespace Style
    ''' <summary>
    ''' Keeps one ComboStyle for each of three states and merges them into a single WPF style with
    ''' triggers.
    ''' </summary>
    <Serializable>
    Public Class CSComboBoxStyle
        Inherits CSStyle(Of JalraTor.Style.ComboStyle)

        ''' <summary>
        ''' Each state starts with an 8pt Verdana font and its own back and fore colors, so
        ''' LoadStyle and Scale find non-null values unless a caller clears them.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            Me.Combo_Enabled = New JalraTor.Style.ComboStyle() With {.Font = New System.Drawing.Font("Verdana", 8.0F), .BackColor = System.Drawing.Color.FromArgb(255, 246, 219), .ForeColor = System.Drawing.Color.Red}
            Me.Combo_Disabled = New JalraTor.Style.ComboStyle() With {.Font = New System.Drawing.Font("Verdana", 8.0F), .BackColor = System.Drawing.Color.White, .ForeColor = System.Drawing.Color.Black}
            Me.Combo_Focused = New JalraTor.Style.ComboStyle() With {.Font = New System.Drawing.Font("Verdana", 8.0F), .BackColor = System.Drawing.Color.FromArgb(255, 255, 192), .ForeColor = System.Drawing.Color.Black}
        End Sub

#Region "Properties"

        ''' <summary>
        ''' The key for the whole combo style: the enabled setters and the focused and disabled
        ''' triggers all sit under this one entry.
        ''' </summary>
        Public Const ResourceKey_Combo_Normal As String = "Combo_Normal"

        <Category("Combo"),
         Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
        Public Property Combo_Enabled As JalraTor.Style.ComboStyle

        <Category("Combo"),
         Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
        Public Property Combo_Disabled As JalraTor.Style.ComboStyle

        <Category("Combo"),
         Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
        Public Property Combo_Focused As JalraTor.Style.ComboStyle

#End Region

        Public Overrides Sub LoadStyle(ByRef Resources As System.Windows.ResourceDictionary)
            If Resources Is Nothing Then Return

            ' The style has no TargetType, so WPF does not apply it by type; consumers must look
            ' it up by ResourceKey_Combo_Normal.
            Dim Style As System.Windows.Style = New System.Windows.Style

            'NORMAL
            For Each setter In GetSetters(Me.Combo_Enabled)
                Style.Setters.Add(setter)
            Next

            'FOCUSED
            Dim FocusedTrigger As New Trigger() With {.Property = ComboBoxItem.IsFocusedProperty, .Value = True}
            For Each setter In GetSetters(Me.Combo_Focused)
                FocusedTrigger.Setters.Add(setter)
            Next
            Style.Triggers.Add(FocusedTrigger)

            'DISABLED
            Dim DisabledTrigger As New Trigger() With {.Property = ComboBox.IsEnabledProperty, .Value = False}
            For Each setter In GetSetters(Me.Combo_Disabled)
                DisabledTrigger.Setters.Add(setter)
            Next
            Style.Triggers.Add(DisabledTrigger)

            ' The key is added on each call, so loading into a dictionary that already holds it
            ' makes the dictionary reject the duplicate.
            Resources.Add(ResourceKey_Combo_Normal, Style)
        End Sub

        ''' <summary>
        ''' Each non-null state gets its font replaced by the result of ScaleFont; unlike the
        ''' overlay class, the value is passed on without a check for zero or negative input.
        ''' </summary>
        Public Overloads Overrides Sub Scale(ScaleValue As Single)
            If Not Me.Combo_Enabled Is Nothing Then Me.Combo_Enabled.Font = mdlCSStyle.ScaleFont(ScaleValue, Me.Combo_Enabled.Font)
            If Not Me.Combo_Focused Is Nothing Then Me.Combo_Focused.Font = mdlCSStyle.ScaleFont(ScaleValue, Me.Combo_Focused.Font)
            If Not Me.Combo_Disabled Is Nothing Then Me.Combo_Disabled.Font = mdlCSStyle.ScaleFont(ScaleValue, Me.Combo_Disabled.Font)
        End Sub

        ''' <summary>
        ''' A null style gives an empty list, so the matching state adds nothing to the style or
        ''' trigger. A style without a font still gets background and foreground; for example,
        ''' Verdana 8 bold yields four font setters plus two brush setters, six in total.
        ''' </summary>
        Protected Overrides Function GetSetters(Style As JalraTor.Style.ComboStyle) As IEnumerable(Of Setter)
            Dim Setters As New List(Of Setter)

            If Not Style Is Nothing Then
                If Not Style.Font Is Nothing Then
                    Setters.Add(New Setter() With {.Property = ComboBoxItem.FontFamilyProperty, .Value = mdlCSStyle.GetFontFamilyByFontFamily(Style.Font.FontFamily)})
                    Setters.Add(New Setter() With {.Property = ComboBoxItem.FontSizeProperty, .Value = mdlCSStyle.GetFontSizeByFontSize(Style.Font.Size)})
                    ' Only the Bold flag picks the weight; italic and other style flags go through
                    ' GetFontStyleByFontStyle on the next line.
                    Setters.Add(New Setter() With {.Property = ComboBoxItem.FontWeightProperty, .Value = If(Style.Font.Bold, System.Windows.FontWeights.Bold, System.Windows.FontWeights.Normal)})
                    Setters.Add(New Setter() With {.Property = ComboBoxItem.FontStyleProperty, .Value = mdlCSStyle.GetFontStyleByFontStyle(Style.Font.Style)})
                End If

                'BACKGROUND
                Setters.Add(New Setter() With {.Property = ComboBoxItem.BackgroundProperty, .Value = mdlCSStyle.GetBrushByColor(Style.BackColor)})

                'FORCEGROUND
                Setters.Add(New Setter() With {.Property = ComboBoxItem.ForegroundProperty, .Value = mdlCSStyle.GetBrushByColor(Style.ForeColor)})
            End If

            Return Setters
        End Function
    End Class

    ''' <summary>
    ''' Holds one style for the notification counter: an outlined ellipse with a four-color fill and
    ''' centered text in front of it.
    ''' </summary>
    <Serializable>
    Public Class CSOverlayIconStyle
        Inherits CSStyle(Of JalraTor.Style.OverlayIconStyle)

        Public Sub New()
            MyBase.New()

            ' Default counter look: a 8.5pt bold Verdana font measured in points, with the border
            ' and text sharing one color.
            Me.CSOverlayIcon_Notification = New JalraTor.Style.OverlayIconStyle() With {.EllipseBorderColor = System.Drawing.Color.FromArgb(85, 89, 134), .EllipseFillColor1 = System.Drawing.Color.FromArgb(157, 157, 157), .EllipseFillColor2 = System.Drawing.Color.FromArgb(195, 196, 206), .EllipseFillColor3 = System.Drawing.Color.FromArgb(195, 196, 206), .EllipseFillColor4 = System.Drawing.Color.FromArgb(157, 157, 157), .ForeColor = System.Drawing.Color.FromArgb(85, 89, 134), .Font = New System.Drawing.Font("Verdana", 8.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)}
        End Sub

#Region "Properties"

        Public Const ResourceKey_Notification As String = "Button_Notification"

        <Category("Notification"),
         Description("Bitte wählen Sie ein Style für die Counter in der Benachrichtigungsleiste aus.")>
        Public Property CSOverlayIcon_Notification As JalraTor.Style.OverlayIconStyle

#End Region

        Public Overrides Sub LoadStyle(ByRef Resources As System.Windows.ResourceDictionary)
            If Resources Is Nothing Then
                Exit Sub
            End If

            ' All the work is in AddStyle, which also checks the key and the style for null.
            AddStyle(Resources, ResourceKey_Notification, Me.CSOverlayIcon_Notification)
        End Sub

        ''' <summary>
        ''' A ScaleValue of zero or below leaves the font as it is, and a null style or font is
        ''' skipped. The style's Font property is replaced in place, so the ByRef parameter is not
        ''' needed to change the caller's object.
        ''' </summary>
        Private Sub _Scale(ScaleValue As Single, ByRef Style As JalraTor.Style.OverlayIconStyle)
            If Not Style Is Nothing Then
                If ScaleValue <= 0 Then
                    Exit Sub
                ElseIf Not Style.Font Is Nothing Then
                    Style.Font = mdlCSStyle.ScaleFont(ScaleValue, Style.Font)
                End If
            End If
        End Sub

        Public Overrides Sub Scale(ScaleValue As Single)
            _Scale(ScaleValue, Me.CSOverlayIcon_Notification)
        End Sub

        Public Overrides Sub AddStyle(ByRef Resources As System.Windows.ResourceDictionary, ResourceKey As String, Style As JalraTor.Style.OverlayIconStyle)
            If Resources Is Nothing OrElse String.IsNullOrWhiteSpace(ResourceKey) OrElse Style Is Nothing Then Exit Sub

            ' FinalStyle gets no setters of its own, only resources. An element using it passes
            ' the Ellipse and TextBlock styles, keyed by type, on to the shapes and text inside
            ' it.
            Dim FinalStyle As New System.Windows.Style

            'Style für das OverlayIcon
            Dim CounterStyle As New System.Windows.Style(GetType(System.Windows.Shapes.Ellipse))
            ' The border width is fixed at 2.0 and does not change with Scale.
            CounterStyle.Setters.Add(New Setter() With {.Property = Ellipse.StrokeThicknessProperty, .Value = 2.0})
            CounterStyle.Setters.Add(New Setter() With {.Property = Ellipse.StrokeProperty, .Value = mdlCSStyle.GetBrushByColor(Style.EllipseBorderColor)})
            ' All four fill colors go to one overload of GetBrushByColor, which builds the fill
            ' brush from them.
            CounterStyle.Setters.Add(New Setter() With {.Property = Ellipse.FillProperty, .Value = mdlCSStyle.GetBrushByColor(Style.EllipseFillColor1, Style.EllipseFillColor2, Style.EllipseFillColor3, Style.EllipseFillColor4)})
            FinalStyle.Resources.Add(GetType(System.Windows.Shapes.Ellipse), CounterStyle)

            'NOTIFICATIONSTYLE
            'Style für den Counter
            Dim TextStyle As New System.Windows.Style(GetType(System.Windows.Controls.TextBlock))
            ' Centering puts the counter text in the middle of the space it is given, over the
            ' ellipse.
            TextStyle.Setters.Add(New Setter() With {.Property = FrameworkElement.VerticalAlignmentProperty, .Value = VerticalAlignment.Center})
            TextStyle.Setters.Add(New Setter() With {.Property = FrameworkElement.HorizontalAlignmentProperty, .Value = HorizontalAlignment.Center})
            If Style.Font IsNot Nothing Then
                TextStyle.Setters.Add(New Setter() With {.Property = TextBlock.FontFamilyProperty, .Value = mdlCSStyle.GetFontFamilyByFontFamily(Style.Font.FontFamily)})
                TextStyle.Setters.Add(New Setter() With {.Property = TextBlock.FontSizeProperty, .Value = mdlCSStyle.GetFontSizeByFontSize(Style.Font.Size)})
                TextStyle.Setters.Add(New Setter() With {.Property = TextBlock.FontWeightProperty, .Value = If(Style.Font.Bold, System.Windows.FontWeights.Bold, System.Windows.FontWeights.Normal)})
                TextStyle.Setters.Add(New Setter() With {.Property = TextBlock.FontStyleProperty, .Value = mdlCSStyle.GetFontStyleByFontStyle(Style.Font.Style)})
            End If
            ' The foreground is set even without a font, so the text color holds whether or not
            ' font setters were added.
            TextStyle.Setters.Add(New Setter() With {.Property = TextBlock.ForegroundProperty, .Value = mdlCSStyle.GetBrushByColor(Style.ForeColor)})
            FinalStyle.Resources.Add(GetType(System.Windows.Controls.TextBlock), TextStyle)

            Resources.Add(ResourceKey, FinalStyle)
        End Sub

        ''' <summary>
        ''' Gives an empty list for every input; the overlay setters are built directly in AddStyle.
        ''' </summary>
        Protected Overrides Function GetSetters(Style As JalraTor.Style.OverlayIconStyle) As IEnumerable(Of Setter)
            Dim Setters As New List(Of Setter)

            If Not Style Is Nothing Then
            End If

            Return Setters
        End Function
    End Class

    ''' <summary>
    ''' Only supplies setters through mdlCSStyle; it adds no resource and scales nothing.
    ''' </summary>
    <Serializable>
    Public Class CSTextBoxStyle
        Inherits CSStyle(Of JalraTor.Style.TextStyle)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Holds no text box style of its own, so it adds no resource.
        ''' </summary>
        Public Overrides Sub LoadStyle(ByRef Resources As System.Windows.ResourceDictionary)
        End Sub

        ''' <summary>
        ''' Leaves the mapping of a TextStyle to setters to the module-level helper; LoadStyle here
        ''' does not call it.
        ''' </summary>
        Protected Overrides Function GetSetters(Style As JalraTor.Style.TextStyle) As IEnumerable(Of Setter)
            Return mdlCSStyle.GetSetters(Style)
        End Function

        ''' <summary>
        ''' Holds no font to scale.
        ''' </summary>
        Public Overrides Sub Scale(ScaleValue As Single)
        End Sub
    End Class
End Namespace
