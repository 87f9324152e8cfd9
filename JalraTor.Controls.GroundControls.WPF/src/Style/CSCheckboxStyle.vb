' Defines the checkbox styling as six TextStyle values and turns them into two WPF Style
' resources. LoadStyle builds one style from the three normal states and another from the three
' Global states. Each style takes its base setters from the enabled state, plus one trigger for
' the disabled state and one for the focused state, and is stored under ResourceKey_Normal or
' ResourceKey_Global. GetSetters, routed to mdlCSStyle, turns each TextStyle into the setters that
' LoadStyle collects. Scale hands every state that is not Nothing to mdlCSStyle.Scale.
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls

Namespace Style
<Serializable()>
Public Class CSCheckboxStyle
    Inherits CSStyle(Of JalraTor.Style.TextStyle)

    ''' <summary>
    ''' LoadStyle stores the two styles under these keys. ResourceDictionary.Add throws when the key
    ''' is already present, so LoadStyle can run only once against a given dictionary.
    ''' </summary>
    Public Const ResourceKey_Normal As String = "Checkbox_Normal"
    Public Const ResourceKey_Global As String = "Checkbox_Global"

    Public Sub New()
        MyBase.New()

        ' Defaults for the normal style: the three states share font and ForeColor and differ only
        ' in BackColor, so a state change shows as a change of background.
        Me.CheckBox_Enabled = New JalraTor.Style.TextStyle With {.Font = New equFont("Verdana", 6.75F), .BackColor = equColor.FromArgb(255, 192, 128), .ForeColor = equColor.FromArgb(85, 89, 134)}
        Me.CheckBox_Disabled = New JalraTor.Style.TextStyle With {.Font = New equFont("Verdana", 6.75F), .BackColor = equColor.White, .ForeColor = equColor.FromArgb(85, 89, 134)}
        Me.CheckBox_Focused = New JalraTor.Style.TextStyle With {.Font = New equFont("Verdana", 6.75F), .BackColor = equColor.FromArgb(255, 255, 128), .ForeColor = equColor.FromArgb(85, 89, 134)}

        ' The Global states all use a Transparent background, so the merged style sets font and
        ' text color but lets whatever lies behind the checkbox show through.
        Me.CheckBox_GlobalEnabled = New JalraTor.Style.TextStyle With {.Font = New equFont("Verdana", 6.75F), .BackColor = equColor.Transparent, .ForeColor = equColor.FromArgb(85, 89, 134)}
        Me.CheckBox_GlobalDisabled = New JalraTor.Style.TextStyle With {.Font = New equFont("Verdana", 6.75F), .BackColor = equColor.Transparent, .ForeColor = equColor.FromArgb(85, 89, 134)}
        Me.CheckBox_GlobalFocused = New JalraTor.Style.TextStyle With {.Font = New equFont("Verdana", 6.75F), .BackColor = equColor.Transparent, .ForeColor = equColor.FromArgb(85, 89, 134)}
    End Sub

    Public Overrides Sub LoadStyle(ByRef Resources As ResourceDictionary)
        If Resources IsNot Nothing Then
            ' Base setters come from CheckBox_Enabled and apply whenever no trigger overrides
            ' them. The disabled trigger fires on IsEnabled = False and the focused trigger on
            ' IsFocused = True.
            Dim NormalStyle As New Windows.Style
            For Each Setter As Setter In Me.GetSetters(Me.CheckBox_Enabled)
                NormalStyle.Setters.Add(Setter)
            Next
            Dim StyleDataTrigger_NotEnabled As New Trigger
            StyleDataTrigger_NotEnabled.Property = CheckBox.IsEnabledProperty
            StyleDataTrigger_NotEnabled.Value = False
            For Each Setter As Setter In Me.GetSetters(Me.CheckBox_Disabled)
                StyleDataTrigger_NotEnabled.Setters.Add(Setter)
            Next
            NormalStyle.Triggers.Add(StyleDataTrigger_NotEnabled)
            Dim StyleDataTrigger_IsFocused As New Trigger
            StyleDataTrigger_IsFocused.Property = CheckBox.IsFocusedProperty
            StyleDataTrigger_IsFocused.Value = True
            For Each Setter As Setter In Me.GetSetters(Me.CheckBox_Focused)
                StyleDataTrigger_IsFocused.Setters.Add(Setter)
            Next
            ' The focused trigger is added after the disabled one. When both match, WPF lets the
            ' later trigger win for any property both set, so focus styling takes precedence.
            NormalStyle.Triggers.Add(StyleDataTrigger_IsFocused)

            Resources.Add(ResourceKey_Normal, NormalStyle)

            ' Built the same way as the normal style but fed from the three Global states, giving
            ' a second, independent style under ResourceKey_Global.
            Dim MergeStyle As New Windows.Style
            For Each Setter As Setter In Me.GetSetters(Me.CheckBox_GlobalEnabled)
                MergeStyle.Setters.Add(Setter)
            Next
            Dim MergeDataTrigger_NotEnabled As New Trigger
            MergeDataTrigger_NotEnabled.Property = CheckBox.IsEnabledProperty
            MergeDataTrigger_NotEnabled.Value = False
            For Each Setter As Setter In Me.GetSetters(Me.CheckBox_GlobalDisabled)
                MergeDataTrigger_NotEnabled.Setters.Add(Setter)
            Next
            MergeStyle.Triggers.Add(MergeDataTrigger_NotEnabled)
            Dim MergeDataTrigger_IsFocused As New Trigger
            MergeDataTrigger_IsFocused.Property = CheckBox.IsFocusedProperty
            MergeDataTrigger_IsFocused.Value = True
            For Each Setter As Setter In Me.GetSetters(Me.CheckBox_GlobalFocused)
                MergeDataTrigger_IsFocused.Setters.Add(Setter)
            Next
            MergeStyle.Triggers.Add(MergeDataTrigger_IsFocused)

            Resources.Add(ResourceKey_Global, MergeStyle)
        End If
    End Sub

    ''' <summary>
    ''' Each state is checked for Nothing because the properties are public and may be cleared. A
    ''' cleared state is skipped rather than passed to mdlCSStyle.Scale.
    ''' </summary>
    Public Overrides Sub Scale(ScaleValue As Single)
        If Me.CheckBox_Disabled IsNot Nothing Then
            mdlCSStyle.Scale(ScaleValue, Me.CheckBox_Disabled)
        End If
        If Me.CheckBox_Enabled IsNot Nothing Then
            mdlCSStyle.Scale(ScaleValue, Me.CheckBox_Enabled)
        End If
        If Me.CheckBox_Focused IsNot Nothing Then
            mdlCSStyle.Scale(ScaleValue, Me.CheckBox_Focused)
        End If

        If Me.CheckBox_GlobalDisabled IsNot Nothing Then
            mdlCSStyle.Scale(ScaleValue, Me.CheckBox_GlobalDisabled)
        End If
        If Me.CheckBox_GlobalEnabled IsNot Nothing Then
            mdlCSStyle.Scale(ScaleValue, Me.CheckBox_GlobalEnabled)
        End If
        If Me.CheckBox_GlobalFocused IsNot Nothing Then
            mdlCSStyle.Scale(ScaleValue, Me.CheckBox_GlobalFocused)
        End If
    End Sub

    ''' <summary>
    ''' Both styles built in LoadStyle get their setters through this override, which hands the
    ''' TextStyle to mdlCSStyle.GetSetters.
    ''' </summary>
    Protected Overrides Function GetSetters(Style As JalraTor.Style.TextStyle) As IEnumerable(Of Setter)
        Return mdlCSStyle.GetSetters(Style)
    End Function

#Region "Properties"

    ''' <summary>
    ''' Category and Description group these six properties in a property grid. The first three feed
    ''' the ResourceKey_Normal style and the three Global ones feed ResourceKey_Global.
    ''' </summary>
    <Category("CheckBox")>
    <Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")>
    Public Property CheckBox_Enabled As JalraTor.Style.TextStyle

    <Category("CheckBox")>
    <Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")>
    Public Property CheckBox_Disabled As JalraTor.Style.TextStyle

    <Category("CheckBox")>
    <Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")>
    Public Property CheckBox_Focused As JalraTor.Style.TextStyle

    <Category("CheckBox")>
    <Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")>
    Public Property CheckBox_GlobalEnabled As JalraTor.Style.TextStyle

    <Category("CheckBox")>
    <Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")>
    Public Property CheckBox_GlobalDisabled As JalraTor.Style.TextStyle

    <Category("CheckBox")>
    <Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")>
    Public Property CheckBox_GlobalFocused As JalraTor.Style.TextStyle

#End Region

End Class
End Namespace
