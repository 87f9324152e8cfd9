Imports System.ComponentModel
Imports System.Drawing
Imports JalraTor.Style

#Region "Style CinCMS: CSButtonStyle"
''' <summary>
''' Marked Serializable so Load and Save can write the whole object with BinaryFormatter. The
''' initializer of each of the seven ButtonStyle properties is the value a new instance starts with.
''' </summary>
<Serializable>
Public Class CSButtonStyle
#Region "- Public Properties"


  ''' <summary>
  ''' All seven defaults share the same back colour and the Popup flat style. They differ only in
  ''' font, fore colour and alignment, so the states are told apart mainly by text colour and size.
  ''' </summary>
  <Category("Button"), Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Public Property Button_Function As New ButtonStyle With {
    .Font = New Font("Verdana", 6.75!),
    .BackColor = Color.FromArgb(85, 89, 134),
    .ForeColor = Color.White,
    .TextAlign = ContentAlignment.MiddleCenter,
    .FlatStyle = FlatStyle.Popup
  }
  <Category("Button"), Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Property Button_OptionNormal As New ButtonStyle With {
    .Font = New Font("Verdana", 8.0!, FontStyle.Bold, GraphicsUnit.Point),
    .BackColor = Color.FromArgb(85, 89, 134),
    .ForeColor = Color.White,
    .TextAlign = ContentAlignment.MiddleLeft,
    .FlatStyle = FlatStyle.Popup
  }
  <Category("Button"), Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Public Property Button_OptionActive As New ButtonStyle With {
    .Font = New Font("Verdana", 8.0!, FontStyle.Bold, GraphicsUnit.Point),
    .BackColor = Color.FromArgb(85, 89, 134),
    .ForeColor = Color.FromArgb(255, 205, 99),
    .TextAlign = ContentAlignment.MiddleLeft,
    .FlatStyle = FlatStyle.Popup
  }
  ''' <summary>
  ''' This is the only default aligned TopLeft; the other option styles are MiddleLeft and the
  ''' function style is MiddleCenter.
  ''' </summary>
  <Category("Button"), Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Public Property Button_OptionExistingRecords As New ButtonStyle With {
    .Font = New Font("Verdana", 8.0!, FontStyle.Bold, GraphicsUnit.Point),
    .BackColor = Color.FromArgb(85, 89, 134),
    .ForeColor = Color.FromArgb(255, 255, 128),
    .TextAlign = ContentAlignment.TopLeft,
    .FlatStyle = FlatStyle.Popup
  }

  <Category("Button"), Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Public Property Button_OptionSubNormal As New ButtonStyle With {
    .Font = New Font("Verdana", 6.75!),
    .BackColor = Color.FromArgb(85, 89, 134),
    .ForeColor = Color.White,
    .TextAlign = ContentAlignment.MiddleLeft,
    .FlatStyle = FlatStyle.Popup
  }
  <Category("Button"), Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Property Button_OptionSubActive As New ButtonStyle With {
    .Font = New Font("Verdana", 6.75!),
    .BackColor = Color.FromArgb(85, 89, 134),
    .ForeColor = Color.Orange,
    .TextAlign = ContentAlignment.MiddleLeft,
    .FlatStyle = FlatStyle.Popup
  }

  <Category("Button"), Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")>
  Public Property Button_OptionSubExistingRecords As New ButtonStyle With {
    .Font = New Font("Verdana", 6.75!),
    .BackColor = Color.FromArgb(85, 89, 134),
    .ForeColor = Color.Yellow,
    .TextAlign = ContentAlignment.MiddleLeft,
    .FlatStyle = FlatStyle.Popup
  }

#End Region
#Region "- Public Methods"
  ''' <summary>
  ''' Reads a style from the file at StylePath. A missing file, or any exception while opening,
  ''' deserializing or casting, yields a new default instance instead of an error.
  ''' </summary>
  Public Shared Function Load(StylePath As String) As CSButtonStyle
    Try
      If IO.File.Exists(StylePath) Then
        ' Clearing the read-only flag is best effort: any exception here is swallowed and the read
        ' goes ahead anyway.
        Try
          Dim File As New IO.FileInfo(StylePath)
          If (File.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then
            ' Xor runs only when the ReadOnly bit is set, so here it always clears that bit and
            ' leaves the other attributes unchanged.
            File.Attributes = File.Attributes Xor IO.FileAttributes.ReadOnly
          End If
        Catch ex As Exception
        End Try
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' StyleFileBinder is given the style class, ButtonStyle and the drawing types these
        ' properties use, which are the types expected in the file.
        formatter.Binder = New StyleFileBinder(GetType(CSButtonStyle), GetType(JalraTor.Style.ButtonStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(ContentAlignment), GetType(FlatStyle))
        Using s As IO.Stream = IO.File.Open(StylePath, IO.FileMode.Open, IO.FileAccess.Read)
          Dim Return_ As CSButtonStyle = DirectCast(formatter.Deserialize(s), CSButtonStyle)
          s.Close()
          Return Return_
        End Using
      End If

      Return New CSButtonStyle
    Catch ex As Exception
      Return New CSButtonStyle
    End Try
  End Function


  ''' <summary>
  ''' Deletes any existing file and writes Style in its place. Unlike Load, it catches nothing, so
  ''' an error in deleting or writing reaches the caller.
  ''' </summary>
  Public Shared Sub Save(StylePath As String, Style As CSButtonStyle)

    If IO.File.Exists(StylePath) Then
      IO.File.Delete(StylePath)
    End If

    Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
    Using s As IO.Stream = IO.File.Create(StylePath)
      formatter.Serialize(s, Style)
      s.Close()
    End Using
  End Sub
  ''' <summary>
  ''' Replaces each of the seven fonts in place with one of the same name and style, its size
  ''' multiplied by value, and returns the same object. For example, value 1.5 turns the 8 pt option
  ''' fonts into 12 pt and the 6.75 pt fonts into 10.125 pt.
  ''' </summary>
  Public Shared Function Scale(Style As CSButtonStyle, value As Decimal) As CSButtonStyle

    ' A factor of 0 or 1 leaves the style unchanged. Scaling twice compounds: 1.5 applied twice
    ' gives 2.25 times the original size.
    If value <> 0 And value <> 1 Then
      Style.Button_Function.Font = New Font(Style.Button_Function.Font.Name, Style.Button_Function.Font.Size * CSng(value), Style.Button_Function.Font.Style)
      Style.Button_OptionNormal.Font = New Font(Style.Button_OptionNormal.Font.Name, Style.Button_OptionNormal.Font.Size * CSng(value), Style.Button_OptionNormal.Font.Style)
      Style.Button_OptionActive.Font = New Font(Style.Button_OptionActive.Font.Name, Style.Button_OptionActive.Font.Size * CSng(value), Style.Button_OptionActive.Font.Style)
      Style.Button_OptionExistingRecords.Font = New Font(Style.Button_OptionExistingRecords.Font.Name, Style.Button_OptionExistingRecords.Font.Size * CSng(value), Style.Button_OptionExistingRecords.Font.Style)
      Style.Button_OptionSubNormal.Font = New Font(Style.Button_OptionSubNormal.Font.Name, Style.Button_OptionSubNormal.Font.Size * CSng(value), Style.Button_OptionSubNormal.Font.Style)
      Style.Button_OptionSubActive.Font = New Font(Style.Button_OptionSubActive.Font.Name, Style.Button_OptionSubActive.Font.Size * CSng(value), Style.Button_OptionSubActive.Font.Style)
      Style.Button_OptionSubExistingRecords.Font = New Font(Style.Button_OptionSubExistingRecords.Font.Name, Style.Button_OptionSubExistingRecords.Font.Size * CSng(value), Style.Button_OptionSubExistingRecords.Font.Style)
    End If

    Return Style
  End Function

#End Region
End Class

#End Region
