Imports System.Drawing
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary


''' <summary>
''' Hier den Style abstimmen
''' </summary>
<Serializable()> Public Class CSSplitterStyle

#Region "Konstruktor, Speichern, Laden"
    ''' <summary>
    ''' Ladet die Splitter-Style aus dem Application+Daten+Pfad heraus
    ''' </summary>
    ''' <param name="StylePath">Pfad zur Style-Datei (*.xml)</param>
    ''' <returns>Geladener Splitter-Style</returns>
    Public Shared Function Load(ByVal StylePath As String) As CSSplitterStyle
        ' Any failure while reading, including a type the binder rejects or a failed cast,
        ' returns the default style instead of throwing.
        Try
            If File.Exists(StylePath) = True Then
                Try
                    ' Attributes der Datei auf ReadOnly prüfen, dann zurücksetzen.
                    Dim FI As New FileInfo(StylePath)
                    ' The file is opened for reading only; a failure to clear the flag is ignored here.
                    If (FI.Attributes And FileAttributes.ReadOnly) <> 0 Then FI.Attributes = FI.Attributes Xor FileAttributes.ReadOnly
                Catch ex As Exception
                End Try
                Dim bf As New BinaryFormatter
                bf.Binder = New StyleBinder
                Using strIn As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    Return bf.Deserialize(strIn)
                End Using
            Else
                Return New CSSplitterStyle
            End If
        Catch ex As Exception
            Return New CSSplitterStyle
        End Try
    End Function
    ''' <summary>
    ''' Speichert die Splitter-Style in den Application+Daten+Pfad
    ''' </summary>
    ''' <param name="StylePath">Pfad zur Style-Datei (*.xml)</param>
    ''' <param name="Style">Gewählte Style</param>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSSplitterStyle)
        ' Save catches nothing, so delete, create or serialize errors reach the caller.
        If File.Exists(StylePath) = True Then
            File.Delete(StylePath)
        End If
        Dim bf As New BinaryFormatter
        Using strIn As Stream = File.Create(StylePath)
            bf.Serialize(strIn, Style)
        End Using
    End Sub

    ''' <summary>
    ''' Lässt beim Laden nur die Typen des Splitter-Styles zu
    ''' </summary>
    Private NotInheritable Class StyleBinder
        Inherits SerializationBinder

        ''' <summary>
        ''' The assembly name is ignored and only these two type names bind. A new field of
        ''' another type must be listed here, or loading such a file returns the default.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            If typeName = GetType(CSSplitterStyle).FullName Then Return GetType(CSSplitterStyle)
            If typeName = GetType(Color).FullName Then Return GetType(Color)
            Throw New SerializationException("Unerwarteter Typ: " & typeName)
        End Function
    End Class
#End Region

#Region "Splitter"
    <Category("Splitter")>
    <Description("Hiermit wählen Sie die Hintergrundfarbe eines Splitters aus.")>
    Public Property SplitterBackColor As Color = Color.FromArgb(167, 169, 188)


#End Region

End Class
