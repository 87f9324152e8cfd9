Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Follows the same load, save and scale pattern as CSButtonStyle, but with six TextStyle
''' properties. In these defaults, the three Global variants share a transparent back colour, while
''' the other three differ only in back colour.
''' </summary>
<Serializable()> _
Public Class CSCheckboxStyle
    ''' <summary>
    ''' Stellt die Standard Style-Werte zur Verfügung </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Stellt eine normale Textbox im freigegebenen Zustand dar.
    ''' </summary>
    <Category("CheckBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")> _
    Public Property CheckBox_Enabled() As Style.TextStyle = New Style.TextStyle With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.FromArgb(255, 192, 128), .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    ''' <summary>
    ''' Stellt eine normale Textbox im deaktivierten Zustand dar.
    ''' </summary>
    <Category("CheckBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")> _
    Public Property CheckBox_Disabled() As Style.TextStyle = New Style.TextStyle With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.White, .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    ''' <summary>
    ''' Stellt eine normale Textbox im Focus-Zustand dar.
    ''' </summary>
    <Category("CheckBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")> _
    Public Property CheckBox_Focused() As Style.TextStyle = New Style.TextStyle With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.FromArgb(255, 255, 128), .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    ''' <summary>
    ''' Stellt eine ohne Hintergrund im freigegebenen Zustand dar.
    ''' </summary>
    <Category("CheckBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")> _
    Public Property CheckBox_GlobalEnabled() As Style.TextStyle = New Style.TextStyle With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.Transparent, .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    ''' <summary>
    ''' Stellt eine ohne Hintergrund im deaktivierten Zustand dar.
    ''' </summary>
    <Category("CheckBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")> _
    Public Property CheckBox_GlobalDisabled() As Style.TextStyle = New Style.TextStyle With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.Transparent, .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    ''' <summary>
    ''' Stellt eine ohne Hintergrund im Focus-Zustand dar.
    ''' </summary>
    <Category("CheckBox"), Description("Hiermit wählen Sie den Style der Textbox für Kategorie: CheckBox aus.")> _
    Public Property CheckBox_GlobalFocused() As Style.TextStyle = New Style.TextStyle With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.Transparent, .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    ''' <summary>
    ''' Reads a checkbox style from the file at StylePath with BinaryFormatter.
    ''' </summary>
    Public Shared Function Load(ByVal StylePath As String) As CSCheckboxStyle
        Try

            If System.IO.File.Exists(StylePath) Then
                ' Any exception while checking or changing attributes is swallowed, and loading
                ' still proceeds.
                Try
                    Dim info As System.IO.FileInfo = New System.IO.FileInfo(StylePath)
                    ' The ReadOnly test is done using the file attributes.
                    If ((info.Attributes _
                                    And System.IO.FileAttributes.ReadOnly) _
                                    <> 0) Then
                        ' Reached only when the ReadOnly bit is set, so this Xor clears exactly
                        ' that bit.
                        info.Attributes = (info.Attributes _
                                    Xor System.IO.FileAttributes.ReadOnly)
                    End If
                Catch ex As Exception
                End Try
                Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                ' This binder list includes BorderStyle instead of ContentAlignment, matching the
                ' fields that TextStyle uses in this class.
                formatter.Binder = New StyleFileBinder(GetType(CSCheckboxStyle), GetType(JalraTor.Style.TextStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Using stream As System.IO.Stream = System.IO.File.Open(StylePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    ' If the stream holds another type, the cast throws, and the outer Catch turns
                    ' that into a default instance.
                    Dim obj As CSCheckboxStyle = CType(formatter.Deserialize(stream), CSCheckboxStyle)
                    stream.Close()
                    Return obj
                End Using
            Else
                ' A missing file and a failed read both return a fresh default instance, so the
                ' caller cannot tell the two apart.
                Return New CSCheckboxStyle
            End If
        Catch ex As Exception
            Return New CSCheckboxStyle
        End Try
    End Function

    ''' <summary>
    ''' Removes any existing file and writes Style anew. Exceptions from deleting, creating or
    ''' serializing are not caught here.
    ''' </summary>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSCheckboxStyle)
        If System.IO.File.Exists(StylePath) Then
            System.IO.File.Delete(StylePath)
        End If
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using stream As System.IO.Stream = System.IO.File.Create(StylePath)
            formatter.Serialize(stream, Style)
        End Using
    End Sub

    ''' <summary>
    ''' Multiplies each of the six font sizes by value and keeps each font's name and style. For
    ''' example, value 2 makes the 6.75 pt defaults 13.5 pt, and value 0.8 makes them 5.4 pt.
    ''' </summary>
    Public Shared Function Scale(ByVal Style As CSCheckboxStyle, ByVal value As Decimal) As CSCheckboxStyle
        ' A factor of 0 would give a font size of 0, which Font does not accept, and a factor of 1
        ' would change nothing, so both are skipped.
        If value <> 0 And value <> 1 Then
            ' NewFont is reused for each style in turn. Each assignment replaces that style's Font
            ' object rather than changing the existing one.
            Dim NewFont As Font
            ' CheckBox
            NewFont = New System.Drawing.Font(Style.CheckBox_Enabled.Font.Name, Style.CheckBox_Enabled.Font.Size * Convert.ToSingle(value), Style.CheckBox_Enabled.Font.Style)
            Style.CheckBox_Enabled.Font = NewFont
            NewFont = New System.Drawing.Font(Style.CheckBox_Disabled.Font.Name, Style.CheckBox_Disabled.Font.Size * Convert.ToSingle(value), Style.CheckBox_Disabled.Font.Style)
            Style.CheckBox_Disabled.Font = NewFont
            NewFont = New System.Drawing.Font(Style.CheckBox_Focused.Font.Name, Style.CheckBox_Focused.Font.Size * Convert.ToSingle(value), Style.CheckBox_Focused.Font.Style)
            Style.CheckBox_Focused.Font = NewFont
            NewFont = New System.Drawing.Font(Style.CheckBox_GlobalEnabled.Font.Name, Style.CheckBox_GlobalEnabled.Font.Size * Convert.ToSingle(value), Style.CheckBox_GlobalEnabled.Font.Style)
            Style.CheckBox_GlobalEnabled.Font = NewFont
            NewFont = New System.Drawing.Font(Style.CheckBox_GlobalDisabled.Font.Name, Style.CheckBox_GlobalDisabled.Font.Size * Convert.ToSingle(value), Style.CheckBox_GlobalDisabled.Font.Style)
            Style.CheckBox_GlobalDisabled.Font = NewFont
            NewFont = New System.Drawing.Font(Style.CheckBox_GlobalFocused.Font.Name, Style.CheckBox_GlobalFocused.Font.Size * Convert.ToSingle(value), Style.CheckBox_GlobalFocused.Font.Style)
            Style.CheckBox_GlobalFocused.Font = NewFont
        End If
        ' The returned object is the instance passed in, now changed, so the argument and the
        ' result are the same object.
        Return Style
    End Function
End Class
