''' <summary>
''' Holds one process-wide LanguageOptions instance and the small value types that carry localized
''' captions and tooltips. ZenbeTix is a public, writable module field. CSlanguage reads and writes
''' that same field, so assigning through either name replaces the instance both names return.
''' TextType pairs a normal and an alternative Text. Text and Menu each hold a caption and a
''' tooltip. Each ToString joins its parts with " ° ". The ExpandableObjectConverter attribute lets
''' a property grid expand each object into its sub-properties.
''' </summary>
Public Module ZenbeTixInit
    <CodeAnalysis.SuppressMessage("SonarQube", "S1104")>
    Public ZenbeTix As New LanguageOptions
End Module

''' <summary>
''' The name the other parts read the shared instance under; it is the same object as ZenbeTixInit.ZenbeTix.
''' </summary>
Public Module CSLanguageInit
    ''' <summary>
    ''' The setter writes the module field directly, so a new instance is seen by every reader of
    ''' ZenbeTix at once.
    ''' </summary>
    Public Property CSlanguage As LanguageOptions
        Get
            Return ZenbeTix
        End Get
        Set(value As LanguageOptions)
            ZenbeTix = value
        End Set
    End Property
End Module


<System.Serializable, System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
Public Class TextType
    ''' <summary>
    ''' Both parts start as empty Text objects, so ToString and the property grid do not meet
    ''' Nothing for either part.
    ''' </summary>
    Public Sub New()
        Normal = New Text("", "")
        Alternative = New Text("", "")
    End Sub
    Public Overrides Function ToString() As String
        ' Both captions come before both tooltips; Normal "Save"/"Saves" with Alternative
        ' "Sichern"/"" gives "Save ° Sichern ° Saves ° ".
        Return _Normal.Text & " ° " & _Alternative.Text & " ° " & _Normal.TooltipText & " ° " & _Alternative.TooltipText
    End Function

    <System.ComponentModel.Category("Normal")>
    <System.ComponentModel.Description("")>
    Property Normal As Text

    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("")>
    Property Alternative As Text

End Class

<System.Serializable, System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
Public Class Text

    Public Overrides Function ToString() As String
        Return _Text & " ° " & _TooltipText
    End Function

    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("")>
    Public Property Text() As String = ""

    <System.ComponentModel.Category("TooltipText")>
    <System.ComponentModel.Description("")>
    Public Property TooltipText() As String = ""

    ''' <summary>
    ''' Both parameters default to empty, so New Text() matches the property initializers.
    ''' </summary>
    Public Sub New(Optional Text As String = "", Optional TooltipText As String = "")
        Me.Text = Text
        Me.TooltipText = TooltipText
    End Sub
End Class


<System.Serializable, System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
Public Class Menu

    ''' <summary>
    ''' These auto-properties have no initializers, so the constructor sets both to empty strings.
    ''' </summary>
    Public Sub New()
        Me.Text = ""
        Me.TooltipText = ""
    End Sub

    Public Overrides Function ToString() As String
        Return _Text & " ° " & _TooltipText
    End Function

    <System.ComponentModel.Category("Text")>
    <System.ComponentModel.Description("")>
    Public Property Text As String

    <System.ComponentModel.Category("TooltipText")>
    <System.ComponentModel.Description("")>
    Public Property TooltipText As String
End Class

Public Interface iLanguage_KanBan
    Property Label_From As Text
    Property Label_To As Text
End Interface
