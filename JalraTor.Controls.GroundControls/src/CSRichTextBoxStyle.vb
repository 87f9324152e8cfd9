Imports System
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing
Imports JalraTor.Style
Imports System.Windows.Forms
Imports System.ComponentModel

''' <summary>
''' Serializable so the whole object graph can be written and read by BinaryFormatter in Save and
''' Load.
''' </summary>
<Serializable()> _
Public Class CSRichTextBoxStyle

    ''' <summary>
    ''' Defaults: all three states use Verdana 8 pt, black text and no border, and differ only in
    ''' background colour.
    ''' </summary>
    Public Sub New()
        TextBox_Enabled = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.FromArgb(255, 246, 219), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
        TextBox_Disabled = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.White, .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
        TextBox_Focused = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.FromArgb(255, 255, 192), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
    End Sub

    ''' <summary>
    ''' Returns a default style when the file is missing or when anything fails, including reading,
    ''' deserializing or converting the result, so callers never receive Nothing from this path.
    ''' </summary>
    Public Shared Function Load(ByVal StylePath As String) As CSRichTextBoxStyle
        Try
            If File.Exists(StylePath) Then
                Try
                    Dim FileFeatures As FileInfo = New FileInfo(StylePath)
                    ' Since the ReadOnly bit is known to be set here, the Xor clears it; any
                    ' failure to change the attributes is ignored and loading continues.
                    If (FileFeatures.Attributes And FileAttributes.ReadOnly) <> 0 Then
                        FileFeatures.Attributes = FileFeatures.Attributes Xor (FileAttributes.ReadOnly)
                    End If
                Catch ex As Exception
                End Try
                Dim Formatter As BinaryFormatter = New BinaryFormatter
                ' The binder is given each type that occurs in a saved style graph.
                Formatter.Binder = New StyleFileBinder(GetType(CSRichTextBoxStyle), GetType(JalraTor.Style.TextStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Using StyleStream As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    ' The deserialized object is converted to the return type late-bound; a wrong
                    ' type throws here and is caught, giving the default style.
                    Load = Formatter.Deserialize(StyleStream)
                End Using
            Else
                Return New CSRichTextBoxStyle
            End If
        Catch ex As Exception
            Return New CSRichTextBoxStyle
        End Try
    End Function

    ''' <summary>
    ''' Serializing to memory before deleting the old file means a serialization error leaves the
    ''' existing file untouched; errors from serializing, deleting or creating are not caught.
    ''' </summary>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSRichTextBoxStyle)
        Dim Formatter As BinaryFormatter = New BinaryFormatter
        Dim Buffer As MemoryStream = New MemoryStream
        Formatter.Serialize(Buffer, Style)
        If File.Exists(StylePath) Then
            File.Delete(StylePath)
        End If
        Using StyleStream As Stream = File.Create(StylePath)
            Buffer.WriteTo(StyleStream)
        End Using
    End Sub
    Public Shared Function Scale(ByVal Style As CSRichTextBoxStyle, ByVal value As Decimal) As CSRichTextBoxStyle
        ' A factor of 0 or 1 returns the style unchanged, and any other value multiplies every
        ' state's font size. Example: 8 pt × 1.25 gives 10 pt. The passed instance itself is
        ' modified and returned.
        If value <> 0 And value <> 1 Then
            Dim fntScaled As Font
            fntScaled = New Font(Style.TextBox_Enabled.Font.Name, _
                                    Style.TextBox_Enabled.Font.Size * Convert.ToSingle(value), _
                                    Style.TextBox_Enabled.Font.Style)
            Style.TextBox_Enabled.Font = fntScaled
            fntScaled = New Font(Style.TextBox_Disabled.Font.Name, _
                                  Style.TextBox_Disabled.Font.Size * Convert.ToSingle(value), _
                                  Style.TextBox_Disabled.Font.Style)
            Style.TextBox_Disabled.Font = fntScaled
            fntScaled = New Font(Style.TextBox_Focused.Font.Name, _
                                  Style.TextBox_Focused.Font.Size * Convert.ToSingle(value), _
                                  Style.TextBox_Focused.Font.Style)
            Style.TextBox_Focused.Font = fntScaled
        End If
        Return Style
    End Function

#Region "Fields"

    ''' <summary>
    ''' Each holds the font, colours and border for one control state, and is set by the constructor
    ''' or replaced through its property.
    ''' </summary>
    Private _TextBox_Enabled As TextStyle

    Private _TextBox_Disabled As TextStyle

    Private _TextBox_Focused As TextStyle

#End Region

#Region "Properties"

    <Category("TextBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")> _
    Public Property TextBox_Enabled As TextStyle
        Get
            Return _TextBox_Enabled
        End Get
        Set(ByVal value As TextStyle)
            _TextBox_Enabled = value
        End Set
    End Property

    <Category("TextBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus.")> _
    Public Property TextBox_Disabled As TextStyle
        Get
            Return _TextBox_Disabled
        End Get
        Set(ByVal value As TextStyle)
            _TextBox_Disabled = value
        End Set
    End Property

    <Category("TextBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus.")> _
    Public Property TextBox_Focused As TextStyle
        Get
            Return _TextBox_Focused
        End Get
        Set(ByVal value As TextStyle)
            _TextBox_Focused = value
        End Set
    End Property


#End Region

End Class
