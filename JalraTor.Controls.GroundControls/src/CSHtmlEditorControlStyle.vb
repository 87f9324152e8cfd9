Imports JalraTor.Style
Imports System.Drawing
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
''' <summary>
''' Holds the look of the HTML editor control as one object that is written to and read from a file
''' as a whole. Each style object and each toolbar image is created by a property initializer, so
''' every new instance has its own objects. Deserialization fills the fields from the file and does
''' not run these initializers, so a loaded instance holds only what was stored. Every property type
''' has to be serializable as well, because the whole object graph goes into the file.
''' </summary>
<Serializable()> Public Class CSHtmlEditorControlStyle
#Region "Create and Save Methodes"
  ''' <summary>
  ''' Returns a usable style in every case. The file is deserialized when it exists, and a new
  ''' default instance comes back when the file is missing. The outer Catch also returns a default
  ''' instance on any failure, such as a corrupt file or a file written from a different class
  ''' layout.
  ''' </summary>
  Public Shared Function Load(ByVal StylePath As String) As CSHtmlEditorControlStyle
    Try
      If File.Exists(StylePath) Then
        'The original file is readonly,this will be delete and create new
        'and dose't matter what attributes the original writeable file has.
        Try
          ' This inner Try only swallows failures to change the attribute, for example when access
          ' is denied. Loading still goes on, because opening the file below needs only read
          ' access.
          Dim fAtt As New FileInfo(StylePath)
          ' The Xor clears the bit only because this check proves it is set. For example, ReadOnly
          ' Or Archive becomes Archive. Without the check, Xor would set ReadOnly on a writable
          ' file.
          If (fAtt.Attributes And FileAttributes.ReadOnly) <> 0 Then
            fAtt.Attributes = fAtt.Attributes Xor FileAttributes.ReadOnly
          End If
        Catch ex As Exception
        End Try
        'Load the File
        Dim Formatter As New BinaryFormatter()
        ' The binder receives every type a stored style graph is expected to contain. These are
        ' this class, the three style classes, the two Image subclasses, and the Color, Font and
        ' enum types their members hold. Keep this list in step with the member types of the style
        ' classes.
        Formatter.Binder = New StyleFileBinder(GetType(CSHtmlEditorControlStyle), GetType(JalraTor.Style.TextStyle), GetType(JalraTor.Style.PanelStyle), GetType(JalraTor.Style.ButtonStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(ContentAlignment), GetType(BorderStyle), GetType(FlatStyle))
        Using GroudControlFile As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
          ' Assigning to Load sets the function's return value. If the root object in the file is
          ' some other type, CType throws InvalidCastException, and the outer Catch then returns
          ' defaults.
          Load = CType(Formatter.Deserialize(GroudControlFile), CSHtmlEditorControlStyle)
          GroudControlFile.Close()
        End Using
      Else
        ' A missing file is not treated as an error. The caller gets the initializer defaults, and
        ' these are what Save writes on the first store.
        Load = New CSHtmlEditorControlStyle
      End If
    Catch FileException As Exception
      Load = New CSHtmlEditorControlStyle
    End Try
  End Function
  ''' <summary>
  ''' Save has no handler, unlike Load, so a failure to delete, create or serialize reaches the
  ''' caller. The old file is removed before the new one is created. If Serialize then throws, only
  ''' a partial or empty file remains at StylePath, and Load will fall back to defaults for it.
  ''' </summary>
  Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSHtmlEditorControlStyle)
    'Delete old Setting
    If File.Exists(StylePath) Then
      File.Delete(StylePath)
    End If
    'Write File
    Dim FormatterGroudControlFile As New BinaryFormatter()
    ' The Using block closes the stream even when Serialize throws, so the file handle is released
    ' either way.
    Using FileGroudControlFile As Stream = File.Create(StylePath)
      FormatterGroudControlFile.Serialize(FileGroudControlFile, Style)
    End Using
  End Sub
#End Region
#Region "Button"
  ''' <summary>
  ''' Category and Description group and label the property in a property grid. The object
  ''' initializer builds a fresh ButtonStyle for each instance, with a 6.75 point Verdana font and
  ''' centered popup-style text.
  ''' </summary>
  <System.ComponentModel.Category("Button")>
  <System.ComponentModel.Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Public Property Button_Function As New ButtonStyle With {.Font = New Font("Verdana", 6.75F), _
                                                        .BackColor = ColorTranslator.FromHtml("#555986"), _
                                                        .ForeColor = Color.White, _
                                                        .TextAlign = ContentAlignment.MiddleCenter, _
                                                        .FlatStyle = FlatStyle.Popup}
#End Region
#Region "Label"
  ''' <summary>
  ''' The label uses a transparent back color, so whatever sits behind the label shows through. The
  ''' font matches the button font, Verdana at 6.75 points.
  ''' </summary>
  <System.ComponentModel.Category("Label")>
  <System.ComponentModel.Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
  Public Property Label_CaptionNormal As New TextStyle With {.Font = New Font("Verdana", 6.75F), _
                                                             .BackColor = Color.Transparent, _
                                                             .ForeColor = ColorTranslator.FromHtml("#474751"), _
                                                             .BorderStyle = BorderStyle.None}
#End Region
#Region "Panel"
  ''' <summary>
  ''' Both panel styles set a BorderColor with BorderStyle None. Each instance gets its own
  ''' PanelStyle objects, so changing a loaded style's panels does not touch another instance's
  ''' defaults.
  ''' </summary>
  <System.ComponentModel.Category("Panel")>
  <System.ComponentModel.Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Normal aus.")>
  Public Property Panel_Normal As New PanelStyle With {.BackColor = ColorTranslator.FromHtml("#DDDEE7"), _
                                                       .BorderColor = Color.White, _
                                                         .BorderStyle = BorderStyle.None}
  ''' <summary>
  ''' This is a separate PanelStyle from Panel_Normal. The two differ in back color and border
  ''' color, so the control can tell the normal state from the active one.
  ''' </summary>
  <System.ComponentModel.Category("Panel")>
  <System.ComponentModel.Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Aktiv aus.")>
  Public Property Panel_FunctionActive As New PanelStyle With {.BackColor = ColorTranslator.FromHtml("#FFCD63"), _
                                                               .BorderColor = Color.Black, _
                                                               .BorderStyle = BorderStyle.None}
#End Region
#Region "TextBox"
  ''' <summary>
  ''' CSng("8") turns the string into the Single 8.0. The string has no decimal separator, so the
  ''' result is the same under every culture. The font is larger than the 6.75 point label and
  ''' button fonts.
  ''' </summary>
  <System.ComponentModel.Category("TextBox")>
  <System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")>
  Public Property TextBox_Enabled As New TextStyle With {.Font = New Font("Verdana", CSng("8")), _
                                                         .BackColor = ColorTranslator.FromHtml("#FFF6DB"), _
                                                         .ForeColor = Color.Black, _
                                                         .BorderStyle = BorderStyle.None}
#End Region
#Region "TextProperty-Image"
  ''' <summary>
  ''' Each toolbar image starts as a blank 16 by 16 Bitmap until one is assigned. The Description
  ''' asks for 16 by 16 pixels, but the setter does not check the size of an assigned image.
  ''' </summary>
  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Fettschrift' aus.")>
  Public Property img_TextProperty_Bold As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Kursiv' aus.")>
  Public Property img_TextProperty_Italic As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Unterstrichen' aus.")>
  Public Property img_TextProperty_Underline As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Durchgestrichen' aus.")>
  Public Property img_TextProperty_StrikeThru As Image = New Bitmap(16, 16)

  ''' <summary>
  ''' The properties are typed Image, so a Metafile can be assigned as well as a Bitmap. Both are in
  ''' the binder list used by Load.
  ''' </summary>
  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text linksbündig ausrichten' aus.")>
  Public Property img_TextProperty_AligmentLeft As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text zentriert ausrichten' aus.")>
  Public Property img_TextProperty_AligmentCenter As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text rechtsbündig ausrichten' aus.")>
  Public Property img_TextProperty_AligmentRight As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text im Block ausrichten' aus.")>
  Public Property img_TextProperty_AligmentFull As Image = New Bitmap(16, 16)

  ''' <summary>
  ''' Like every image property here, this one is stored inside the style file itself, so a saved
  ''' file carries its pictures with it.
  ''' </summary>
  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'löschen' aus.")>
  Public Property img_TextProperty_Delete As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'ausschneiden' aus.")>
  Public Property img_TextProperty_Cut As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'kopieren' aus.")>
  Public Property img_TextProperty_Copy As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'einfügen' aus.")>
  Public Property img_TextProperty_Paste As Image = New Bitmap(16, 16)

  ''' <summary>
  ''' The images for the font, fore color and back color commands are independent of the TextStyle
  ''' fonts and colors above. Changing one does not change the other.
  ''' </summary>
  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schriftart' aus.")>
  Public Property img_TextProperty_Font As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schriftfarbe' aus.")>
  Public Property img_TextProperty_FontForeColor As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Hintergrundfarbe der Schrift' aus.")>
  Public Property img_TextProperty_FontBackColor As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schrift hochgestellt' aus.")>
  Public Property img_TextProperty_Superior As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schrift tiefgestellt' aus.")>
  Public Property img_TextProperty_Inferior As Image = New Bitmap(16, 16)

  ''' <summary>
  ''' The undo and redo images follow the same pattern. Each gets its own blank bitmap, so no two
  ''' properties share one Image object by default.
  ''' </summary>
  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Rückgängig' aus.")>
  Public Property img_TextProperty_Undo As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiederholen' aus.")>
  Public Property img_TextProperty_Redo As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Bild' aus.")>
  Public Property img_TextProperty_Image As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Zoom +' aus.")>
  Public Property img_TextProperty_ZoomPlus As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Zoom -' aus.")>
  Public Property img_TextProperty_ZoomMinus As Image = New Bitmap(16, 16)

  ''' <summary>
  ''' The list and indent images are serialized in the same way as the ones above.
  ''' </summary>
  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'geordnete Auflistung' aus.")>
  Public Property img_TextProperty_OrderedList As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'ungeordnete Auflistung' aus.")>
  Public Property img_TextProperty_UnorderedList As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'einrücken' aus.")>
  Public Property img_TextProperty_Indent As Image = New Bitmap(16, 16)

  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'ausrücken' aus.")>
  Public Property img_TextProperty_Outdent As Image = New Bitmap(16, 16)

  ''' <summary>
  ''' This is the last serialized member. Adding, removing or renaming a property changes the stored
  ''' layout. Files saved earlier may then fail to deserialize, and Load answers that failure with a
  ''' default instance.
  ''' </summary>
  <System.ComponentModel.Category("TextProperty")>
  <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Code anzeigen' aus.")>
  Public Property img_TextProperty_Code As Image = New Bitmap(16, 16)
#End Region
End Class
