' Five style classes each group display settings for one kind of control: text, button, panel,
' item and combo. All five are serializable and use ExpandableObjectConverter, so a property grid
' can show a style property as an expandable node with its fields grouped by Category. Each class
' implements ICloneable, and Clone builds a new instance and copies every property into it. Where
' a style has a Font, Clone gives the copy its own Font object, so the two styles share no
' reference.
Imports System.ComponentModel

''' <summary>
''' ExpandableObjectConverter lets a TextStyle property be expanded in a property grid to edit Font,
''' colors, BorderStyle and Rounded one by one.
''' </summary>
<Serializable(), TypeConverter(GetType(ExpandableObjectConverter))> _
Public Class TextStyle
    Implements ICloneable

    Sub New()
        MyBase.New()
        ' Setting Rounded to False matches the Boolean default, so a new TextStyle starts
        ' unrounded.
        Rounded = False
    End Sub

    <Category("Font"), Description("")> _
    Public Property Font() As Font

    <Category("BackColor"), Description("")> _
    Public Property BackColor() As Color

    <Category("ForeColor"), Description("")> _
    Public Property ForeColor() As Color

    <Category("BorderStyle"), Description("")> _
    Public Property BorderStyle() As BorderStyle

    <Category("Rounded"), Description("")> _
    Public Property Rounded() As Boolean

    ''' <summary>
    ''' Color and BorderStyle are value types, so plain assignment copies them. Font is a reference
    ''' type and is cloned below.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim style As TextStyle = New TextStyle

        ' If Font is Nothing, the copy's Font stays Nothing. Otherwise Font.Clone makes a separate
        ' Font, so replacing or disposing one style's Font leaves the other intact.
        If (Not Me.Font Is Nothing) Then
            style.Font = CType(Me.Font.Clone, Font)
        End If
        style.BackColor = Me.BackColor
        style.ForeColor = Me.ForeColor
        style.BorderStyle = Me.BorderStyle
        style.Rounded = Me.Rounded

        Return style
    End Function

End Class

<Serializable(), TypeConverter(GetType(ExpandableObjectConverter))> _
Public Class ButtonStyle
    Implements ICloneable

    Sub New()
        MyBase.New()
        ' Setting Rounded to False matches the Boolean default, so a new ButtonStyle starts
        ' unrounded.
        Rounded = False
    End Sub

    <Category("Font"), Description("")> _
    Public Property Font() As Font

    <Category("BackColor"), Description("")> _
    Public Property BackColor() As Color

    <Category("ForeColor"), Description("")> _
    Public Property ForeColor() As Color

    <Category("TextAlign"), Description("")> _
    Public Property TextAlign() As ContentAlignment

    <Category("FlatStyle"), Description("")> _
    Public Property FlatStyle() As FlatStyle

    <Category("Rounded"), Description("")> _
    Public Property Rounded() As Boolean

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim style As ButtonStyle = New ButtonStyle

        ' This uses the same Font rule as TextStyle. TextAlign and FlatStyle are enums and are
        ' copied by value.
        If (Not Me.Font Is Nothing) Then
            style.Font = CType(Me.Font.Clone, Font)
        End If
        style.BackColor = Me.BackColor
        style.ForeColor = Me.ForeColor
        style.TextAlign = Me.TextAlign
        style.FlatStyle = Me.FlatStyle
        style.Rounded = Me.Rounded

        Return style
    End Function

End Class

<Serializable(), TypeConverter(GetType(ExpandableObjectConverter))> _
Public Class PanelStyle
    Implements ICloneable

    Sub New()
        MyBase.New()
    End Sub

    <Category("BackColor"), Description("")> _
    Public Property BackColor() As Color

    <Category("BorderColor"), Description("")> _
    Public Property BorderColor() As Color

    <Category("BorderStyle"), Description("")> _
    Public Property BorderStyle() As BorderStyle

    ''' <summary>
    ''' PanelStyle has no Font, so every field is copied by value and the clone shares nothing with
    ''' the source.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim style As PanelStyle = New PanelStyle

        style.BackColor = Me.BackColor
        style.BorderColor = Me.BorderColor
        style.BorderStyle = Me.BorderStyle

        Return style
    End Function

End Class

<Serializable(), TypeConverter(GetType(ExpandableObjectConverter))> _
Public Class ItemStyle
    Implements ICloneable

    Sub New()
        MyBase.New()
    End Sub

    <Category("BackColor"), Description("")> _
    Public Property BackColor() As Color

    <Category("ForeColor"), Description("")> _
    Public Property ForeColor() As Color

    ''' <summary>
    ''' Only two Color values are copied, so the clone is fully independent of the original.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim style As ItemStyle = New ItemStyle

        style.BackColor = Me.BackColor
        style.ForeColor = Me.ForeColor

        Return style
    End Function

End Class

<Serializable(), TypeConverter(GetType(ExpandableObjectConverter))> _
Public Class ComboStyle
    Implements ICloneable

    Sub New()
        MyBase.New()
    End Sub

    <Category("Font"), Description("")> _
    Public Property Font() As Font

    <Category("BackColor"), Description("")> _
    Public Property BackColor() As Color

    <Category("ForeColor"), Description("")> _
    Public Property ForeColor() As Color

    <Category("FlatStyle"), Description("")> _
    Public Property FlatStyle() As FlatStyle

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim style As ComboStyle = New ComboStyle

        ' A Nothing Font stays Nothing in the copy, and any other Font is duplicated so the
        ' original and the clone never share one.
        If (Not Me.Font Is Nothing) Then
            style.Font = CType(Me.Font.Clone, Font)
        End If
        style.BackColor = Me.BackColor
        style.ForeColor = Me.ForeColor
        style.FlatStyle = Me.FlatStyle

        Return style
    End Function

End Class
