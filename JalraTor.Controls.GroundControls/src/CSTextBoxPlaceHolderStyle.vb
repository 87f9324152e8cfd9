''' <summary>
''' Holds the colors and images a placeholder text box draws with, and stores them in a file through
''' BinaryFormatter. Save writes an instance to a path, and Load reads one back. Load falls back to
''' a freshly constructed default when the file is missing or any step fails, so a caller always
''' receives an instance. The constructor gives each image property an ImageStyle whose three state
''' bitmaps are blank: 16x16 for two link images, 32x32 for the communication link and 64x64 for the
''' six status images. Because the class is Serializable, every property type must be serializable
''' as well.
''' </summary>
<System.Serializable>
Public Class CSTextBoxPlaceHolderStyle
    ''' <summary>
    ''' BinaryFormatter creates the object without running this constructor or the property
    ''' initializers, so a loaded instance holds only what the file contains.
    ''' </summary>
    Sub New()
        img_PlaceHolder_ClickLink_LastContact = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_PlaceHolder_ClickLink_Reminder = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_PlaceHolder_ClickLink_Communication = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}

        img_PlaceHolder_Status_None = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(64, 64), .Disabled = New Bitmap(64, 64), .Enabled = New Bitmap(64, 64)}
        img_PlaceHolder_Status_Ok = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(64, 64), .Disabled = New Bitmap(64, 64), .Enabled = New Bitmap(64, 64)}
        img_PlaceHolder_Status_Warning = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(64, 64), .Disabled = New Bitmap(64, 64), .Enabled = New Bitmap(64, 64)}
        img_PlaceHolder_Status_Stop = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(64, 64), .Disabled = New Bitmap(64, 64), .Enabled = New Bitmap(64, 64)}
        img_PlaceHolder_Status_ClarificationCase = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(64, 64), .Disabled = New Bitmap(64, 64), .Enabled = New Bitmap(64, 64)}
        img_PlaceHolder_Status_InstallmentPayer = New JalraTor.Style.ImageStyle() With {.Clicked = New Bitmap(64, 64), .Disabled = New Bitmap(64, 64), .Enabled = New Bitmap(64, 64)}
    End Sub

    ''' <summary>
    ''' Returns the deserialized style, or a new default when the file is absent or reading fails;
    ''' the caller cannot tell these cases apart.
    ''' </summary>
    Public Shared Function Load(StylePath As String) As CSTextBoxPlaceHolderStyle
        Try
            If System.IO.File.Exists(StylePath) Then
                Dim Result As CSTextBoxPlaceHolderStyle
                Dim Formatter As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                Dim StyleStream As System.IO.Stream
                Try
                    Dim Info As New System.IO.FileInfo(StylePath)
                    ' The bit is toggled only when it is set, so Xor clears it; a failure here is
                    ' swallowed by the empty Catch and the read below is still tried.
                    If (Info.Attributes And System.IO.FileAttributes.ReadOnly) <> 0 Then Info.Attributes = Info.Attributes Xor System.IO.FileAttributes.ReadOnly
                Catch ex As Exception
                End Try
                Formatter = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                ' The formatter consults its Binder to resolve each type name in the stream; these
                ' five types are the ones a style file of this class is expected to contain.
                Formatter.Binder = New StyleFileBinder(GetType(CSTextBoxPlaceHolderStyle), GetType(JalraTor.Style.ImageStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile), GetType(Color))
                ' FileShare.Read lets other readers open the file at the same time but refuses
                ' writers while it is open.
                StyleStream = System.IO.File.Open(StylePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
                Try
                    ' CType throws when the stored root object is of another type, and the outer
                    ' Catch then returns the default.
                    Result = CType(Formatter.Deserialize(StyleStream), CSTextBoxPlaceHolderStyle)
                Finally
                    ' Closing in Finally releases the file even when Deserialize throws, before
                    ' the outer Catch takes over.
                    StyleStream.Close()
                End Try
                Return Result
            End If
            ' A missing file is not an error; the default style is returned.
            Return New CSTextBoxPlaceHolderStyle()
        Catch ex As Exception
            Return New CSTextBoxPlaceHolderStyle()
        End Try
    End Function

    ''' <summary>
    ''' Nothing is caught here, so IO and serialization errors reach the caller; if Serialize
    ''' throws, the old file is already deleted and the new one may be incomplete.
    ''' </summary>
    Public Shared Sub Save(StylePath As String, Style As CSTextBoxPlaceHolderStyle)
        ' File.Delete throws on a read-only file; only Load clears that flag.
        If System.IO.File.Exists(StylePath) Then System.IO.File.Delete(StylePath)
        Dim Formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim StyleStream As System.IO.Stream = System.IO.File.Create(StylePath)
        Try
            Formatter.Serialize(StyleStream, Style)
        Finally
            StyleStream.Close()
        End Try
    End Sub

#Region "TextBox-PlaceHolder"
    ''' <summary>
    ''' The Category attribute groups this property under "PlaceHolder" in a property grid; its
    ''' default black applies to a style built by the constructor, not to a loaded one.
    ''' </summary>
    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Markierungsfarbe der Platzhalter-TextBox aus, welche editierbar ist und nicht den Fokus besitzt.")>
    Public Property TextBox_PlaceHolder_EditableMarkedColor As Color = Color.Black

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Markierungsfarbe der Platzhalter-TextBox aus, welche editierbar ist und den Fokus besitzt.")>
    Public Property TextBox_PlaceHolder_EditableFocusMarkedColor As Color = Color.FromArgb(255, 205, 99)
#End Region

#Region "PlaceHolder - Image"
    ''' <summary>
    ''' Unlike the colors, the image properties get their values in the constructor; until replaced,
    ''' each state shows a blank bitmap.
    ''' </summary>
    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches die Verbindung (Link) zum 'Letzten Kontakt' herstellt")>
    Public Property img_PlaceHolder_ClickLink_LastContact As JalraTor.Style.ImageStyle

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches die Verbindung (Link) zur 'Wiedervorlage' herstellt")>
    Public Property img_PlaceHolder_ClickLink_Reminder As JalraTor.Style.ImageStyle

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches die Verbindung (Link) zur 'Telefonliste' herstellt")>
    Public Property img_PlaceHolder_ClickLink_Communication As JalraTor.Style.ImageStyle

    ''' <summary>
    ''' The six status images share the 64x64 size set in the constructor.
    ''' </summary>
    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches den Status 'Ohne' darstellt")>
    Public Property img_PlaceHolder_Status_None As JalraTor.Style.ImageStyle

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches den Status 'Ok' darstellt")>
    Public Property img_PlaceHolder_Status_Ok As JalraTor.Style.ImageStyle

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches den Status 'Warnung' darstellt")>
    Public Property img_PlaceHolder_Status_Warning As JalraTor.Style.ImageStyle

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches den Status 'Stop' darstellt")>
    Public Property img_PlaceHolder_Status_Stop As JalraTor.Style.ImageStyle

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches den Status 'Klärung' darstellt")>
    Public Property img_PlaceHolder_Status_ClarificationCase As JalraTor.Style.ImageStyle

    <System.ComponentModel.Category("PlaceHolder")>
    <System.ComponentModel.Description("Hier definieren Sie das Bild welches den Status 'Ratenzahlung' darstellt")>
    Public Property img_PlaceHolder_Status_InstallmentPayer As JalraTor.Style.ImageStyle
#End Region
End Class
