''' <summary>
''' Holds the two text styles used by the radio button, one normal and one function-bar, and stores
''' them in a binary-serialized style file. Load returns the stored instance, or a new default
''' instance when the file is missing or cannot be read. Save replaces the file with the given
''' instance. Scale multiplies both font sizes by a factor and applies the change to the passed
''' instance.
''' </summary>
<Serializable>
Public Class CSRadioButtonStyle

    ''' <summary>
    ''' Default normal style: Verdana at 6.75 pt, transparent background, fore colour RGB(71,71,81)
    ''' and no border.
    ''' </summary>
    Private _RadioButton_Normal_Enabled As New JalraTor.Style.TextStyle With {
               .Font = New Font("Verdana", 6.75F),
               .BackColor = Color.Transparent,
               .ForeColor = Color.FromArgb(71, 71, 81),
               .BorderStyle = BorderStyle.None
           }

    ''' <summary>
    ''' Starts with the same values as the normal style but is kept separate, so a loaded file can
    ''' style the two arts differently.
    ''' </summary>
    Private _RadioButton_Function_Enabled As New JalraTor.Style.TextStyle With {
            .Font = New Font("Verdana", 6.75F),
            .BackColor = Color.Transparent,
            .ForeColor = Color.FromArgb(71, 71, 81),
            .BorderStyle = BorderStyle.None
        }

    Public Shared Function Load(StylePath As String) As CSRadioButtonStyle
        Try
            If IO.File.Exists(StylePath) Then
                Try
                    Dim File As New IO.FileInfo(StylePath)
                    ' The Xor runs only when the read-only bit is set, so it always clears that
                    ' bit. Errors here are ignored, so a file whose attributes cannot be changed
                    ' is still read.
                    If (File.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then
                        File.Attributes = File.Attributes Xor IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception
                End Try

                Dim f As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                ' The binder is given the style type together with the text-style, colour, font
                ' and border types that the stored graph contains.
                f.Binder = New StyleFileBinder(GetType(CSRadioButtonStyle), GetType(JalraTor.Style.TextStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Using s As IO.Stream = IO.File.Open(StylePath, IO.FileMode.Open, IO.FileAccess.Read)

                    ' If the root object is not a CSRadioButtonStyle, CType throws, and the outer
                    ' Catch returns a default instance.
                    Dim Style As CSRadioButtonStyle = CType(f.Deserialize(s), CSRadioButtonStyle)
                    s.Close()
                    Return Style
                End Using
            End If
            Return New CSRadioButtonStyle
        Catch ex As Exception
            Return New CSRadioButtonStyle
        End Try
    End Function

    ''' <summary>
    ''' Has no exception handling, so I/O or serialization errors reach the caller. Any existing
    ''' file is deleted and then created again.
    ''' </summary>
    Public Shared Sub Save(StylePath As String, Style As CSRadioButtonStyle)
        If IO.File.Exists(StylePath) Then IO.File.Delete(StylePath)
        Dim f As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using s As IO.Stream = IO.File.Create(StylePath)
            f.Serialize(s, Style)
            s.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Changes the fonts of the given instance and returns that same object. A factor of 0 or 1
    ''' leaves them unchanged; for example, 1.5 turns 6.75 pt into 10.125 pt. Name and style are
    ''' kept, and the new size uses the point unit of this Font constructor.
    ''' </summary>
    Public Shared Function Scale(Style As CSRadioButtonStyle, value As Decimal) As CSRadioButtonStyle
        If value <> 0 And value <> 1 Then
            Dim f As Font
            f = New Font(Style.RadioButton_Normal_Enabled.Font.Name,
                                Style.RadioButton_Normal_Enabled.Font.Size * Convert.ToSingle(value),
                                Style.RadioButton_Normal_Enabled.Font.Style)
            Style.RadioButton_Normal_Enabled.Font = f
            f = New Font(Style.RadioButton_Function_Enabled.Font.Name,
                                Style.RadioButton_Function_Enabled.Font.Size * Convert.ToSingle(value),
                                Style.RadioButton_Function_Enabled.Font.Style)
            Style.RadioButton_Function_Enabled.Font = f
        End If
        Return Style
    End Function

    <ComponentModel.Category("RadioButton"),
 ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: RadioButton - Normal aus.")>
    Public Property RadioButton_Normal_Enabled() As JalraTor.Style.TextStyle
        Get
            Return _RadioButton_Normal_Enabled
        End Get
        Set(value As JalraTor.Style.TextStyle)
            _RadioButton_Normal_Enabled = value
        End Set
    End Property

    <ComponentModel.Category("RadioButton"),
     ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: RadioButton - Funktionsleiste aus.")>
    Public Property RadioButton_Function_Enabled() As JalraTor.Style.TextStyle
        Get
            Return _RadioButton_Function_Enabled
        End Get
        Set(value As JalraTor.Style.TextStyle)
            _RadioButton_Function_Enabled = value
        End Set
    End Property

End Class
