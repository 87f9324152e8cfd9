''' <summary>
''' Holds the three text styles an IP text box uses when enabled, disabled and focused, with Verdana
''' 8 defaults set in the constructor; the string "8" is converted to 8 by Visual Basic. Load first
''' tries to clear the read-only flag of the given file, ignoring any failure. It then deserializes
''' through a StyleFileBinder built from the class and the drawing types its styles hold, and closes
''' the stream in a Finally block. A missing file or any exception gives a new default instance, so
''' a failed load looks like a missing file. BinaryFormatter does not run the constructor, so a
''' loaded object's values come only from the file. Save deletes any existing file and writes a new
''' one; it catches nothing, so its errors reach the caller.
''' </summary>
<Serializable()> _
Public Class CSIpTextBoxStyle

    Public Sub New()
        ' erzeugt eine neue instanz der Textbox Styles
        Me.TextBox_Enabled = New JalraTor.Style.TextStyle With {.Font = New System.Drawing.Font("Verdana", "8"), _
            .BackColor = System.Drawing.Color.FromArgb(255, 246, 219), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
        Me.TextBox_Disabled = New JalraTor.Style.TextStyle With {.Font = New System.Drawing.Font("Verdana", "8"), _
             .BackColor = System.Drawing.Color.White, .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
        Me.TextBox_Focused = New JalraTor.Style.TextStyle With {.Font = New System.Drawing.Font("Verdana", "8"), _
            .BackColor = System.Drawing.Color.FromArgb(255, 255, 192), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
    End Sub
    Public Shared Function Load(ByVal StylePath As String) As CSIpTextBoxStyle
        Try
            If System.IO.File.Exists(StylePath) Then
                Try
                    ' ReadOnly ausschalten
                    Dim fileInfo As New System.IO.FileInfo(StylePath)
                    If (fileInfo.Attributes And System.IO.FileAttributes.ReadOnly) <> 0 Then fileInfo.Attributes = fileInfo.Attributes Xor System.IO.FileAttributes.ReadOnly
                Catch ex As Exception
                End Try


                Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                formatter.Binder = New StyleFileBinder(GetType(CSIpTextBoxStyle), GetType(JalraTor.Style.TextStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Dim fs As System.IO.Stream = System.IO.File.Open(StylePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Try
                    Return CType(formatter.Deserialize(fs), CSIpTextBoxStyle)
                Finally
                    fs.Close()
                End Try
            Else
                Return New CSIpTextBoxStyle
            End If
        Catch ex As Exception
            Return New CSIpTextBoxStyle
        End Try
    End Function
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSIpTextBoxStyle)
        If System.IO.File.Exists(StylePath) Then System.IO.File.Delete(StylePath)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim fs As System.IO.Stream = System.IO.File.Create(StylePath)
        Try
            formatter.Serialize(fs, Style)

        Finally
            fs.Close()
        End Try
    End Sub

    <System.ComponentModel.Category("TextBox")> _
    <System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")> _
    Public Property TextBox_Enabled() As Style.TextStyle
    <System.ComponentModel.Category("TextBox")> _
    <System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus.")> _
    Public Property TextBox_Disabled() As Style.TextStyle
    <System.ComponentModel.Category("TextBox")> _
    <System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus.")> _
    Public Property TextBox_Focused() As Style.TextStyle

End Class
