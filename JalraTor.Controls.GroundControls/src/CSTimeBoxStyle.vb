Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

Imports JalraTor.Style

''' <summary>
''' Holds three text styles for a time box (enabled, disabled and focused) and moves them between
''' memory and a binary style file. Save writes an instance with BinaryFormatter, and Load reads it
''' back through a binder built from the expected types. Load falls back to the built-in defaults
''' when the file is missing or reading fails. Scale multiplies the font size of all three styles by
''' one factor and changes the instance it is given.
''' </summary>
<Serializable()> _
Public Class CSTimeBoxStyle

#Region "Add Control"

    ''' <summary>
    ''' All three default styles use Verdana 8 with black text and no border, and differ only in
    ''' BackColor.
    ''' </summary>
    Public Sub New()
        Me.TextBox_Enabled = New TextStyle() With {.Font = New Font("Verdana", CSng("8")), _
        .BackColor = Color.FromArgb(255, 246, 219), _
        .ForeColor = Color.Black, _
        .BorderStyle = BorderStyle.None}


        Me.TextBox_Disabled = New TextStyle() With {.Font = New Font("Verdana", CSng("8")), _
        .BackColor = Color.White, _
        .ForeColor = Color.Black, _
        .BorderStyle = BorderStyle.None}

        Me.TextBox_Focused = New TextStyle() With {.Font = New Font("Verdana", CSng("8")), _
        .BackColor = Color.FromArgb(255, 255, 192), _
        .ForeColor = Color.Black, _
        .BorderStyle = BorderStyle.None}

    End Sub

    Public Shared Function Load(ByVal StylePath As String) As CSTimeBoxStyle
        Dim NewStyle As CSTimeBoxStyle = Nothing
        Try

            ' A missing file is not an error: the caller gets a fresh default instance.
            If File.Exists(StylePath) Then

                ' Any failure to change the file attributes is ignored, and the read is still
                ' attempted.
                Try
                    Dim fi As FileInfo = New FileInfo(StylePath)

                    If ((fi.Attributes And FileAttributes.[ReadOnly]) <> 0) Then
                        ' Xor removes the flag here only because the check above has confirmed it
                        ' is set; on a cleared flag it would set it instead.
                        fi.Attributes = (fi.Attributes Xor FileAttributes.[ReadOnly])
                    End If

                Catch ex As Exception

                End Try

                Dim formatter As New BinaryFormatter
                ' The binder is given the types a saved style graph is made of: the style class,
                ' TextStyle, and the drawing types behind colours, fonts and borders.
                formatter.Binder = New StyleFileBinder(GetType(CSTimeBoxStyle), GetType(JalraTor.Style.TextStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Using stream As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    ' If the file's root object is of another type, the cast throws, and the outer
                    ' Catch turns that into a default instance.
                    NewStyle = CType(formatter.Deserialize(stream), CSTimeBoxStyle)
                    stream.Close()
                End Using
                Return NewStyle

            Else
                Return New CSTimeBoxStyle()
            End If

        Catch fehler As Exception
            ' Bad data, denied access and cast errors all end here and yield the defaults instead
            ' of an exception.
            Return New CSTimeBoxStyle()
        End Try

    End Function

    ''' <summary>
    ''' Save has no error handling, so I/O and serialization exceptions reach the caller. The old
    ''' file is deleted before the new one is created.
    ''' </summary>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSTimeBoxStyle)

        If File.Exists(StylePath) = True Then
            File.Delete(StylePath)
        End If

        Dim formatter As New BinaryFormatter
        Using stream As Stream = File.Create(StylePath)
            formatter.Serialize(stream, Style)
        End Using


    End Sub

    ''' <summary>
    ''' Scale changes the passed instance and returns that same object, so every holder of it sees
    ''' the new sizes. Factors 0 and 1 leave it unchanged; for example, 1.25 turns the default
    ''' 8-point fonts into 10-point ones. Skipping 0 keeps the Font constructor from receiving a
    ''' zero size.
    ''' </summary>
    Public Shared Function Scale(ByVal Style As CSTimeBoxStyle, ByVal value As Decimal) As CSTimeBoxStyle
        If value <> 0 And value <> 1 Then


            Dim tmpFont As Font

            ' Name and style are carried over from the old font; only the size is multiplied.
            tmpFont = New Font(Style.TextBox_Enabled.Font.Name, Style.TextBox_Enabled.Font.Size * value, Style.TextBox_Enabled.Font.Style)
            Style.TextBox_Enabled.Font = tmpFont

            tmpFont = New Font(Style.TextBox_Disabled.Font.Name, Style.TextBox_Disabled.Font.Size * value, Style.TextBox_Disabled.Font.Style)
            Style.TextBox_Disabled.Font = tmpFont


            tmpFont = New Font(Style.TextBox_Focused.Font.Name, Style.TextBox_Focused.Font.Size * value, Style.TextBox_Focused.Font.Style)
            Style.TextBox_Focused.Font = tmpFont

        End If
        Return Style
    End Function


#End Region

#Region "Properties"

#Region "Textbox"

    ''' <summary>
    ''' The setters store the given TextStyle reference as is, so a style shared between instances
    ''' changes in all of them.
    ''' </summary>
    Private _TextBox_Enabled As TextStyle
    <System.ComponentModel.Category("TextBox"), _
    System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")> _
    Public Property TextBox_Enabled() As TextStyle
        Get
            Return _TextBox_Enabled
        End Get
        Set(ByVal value As TextStyle)
            _TextBox_Enabled = value
        End Set
    End Property

    Private _TextBox_Disabled As TextStyle
    <System.ComponentModel.Category("TextBox"), _
    System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus.")> _
    Public Property TextBox_Disabled() As TextStyle
        Get
            Return _TextBox_Disabled
        End Get
        Set(ByVal value As TextStyle)
            _TextBox_Disabled = value
        End Set
    End Property

    Private _TextBox_Focused As TextStyle
    <System.ComponentModel.Category("TextBox"), _
    System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus.")> _
    Public Property TextBox_Focused() As TextStyle
        Get
            Return _TextBox_Focused
        End Get
        Set(ByVal value As TextStyle)
            _TextBox_Focused = value
        End Set
    End Property

#End Region

#End Region

End Class
