' Persists a tooltip style (background colour, text colour, balloon flag) to a file with
' BinaryFormatter and reads it back. Load never throws: a missing file, a read error or a rejected
' type yields a fresh default style, while Save lets its I/O errors reach the caller. Reading goes
' through a nested binder that admits only the style class and Color.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

<Serializable()>
Public Class CSToolTipStyle

    Public Shared Function Load(ByVal StylePath As String) As CSToolTipStyle
        Try
            If System.IO.File.Exists(StylePath) Then
                Try
                    Dim Attr As IO.FileInfo = New IO.FileInfo(StylePath)
                    ' File.Open below asks for read access only; a failure to clear the flag is
                    ' ignored.
                    If (Attr.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then
                        ' The bit is known to be set here, so Xor clears it and keeps the other
                        ' attributes.
                        Attr.Attributes = Attr.Attributes Xor IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try

                Dim binform As BinaryFormatter = New BinaryFormatter()
                ' Without this binder the formatter would create any type named in the file.
                binform.Binder = New StyleBinder()
                Dim obj As CSToolTipStyle
                Using mystream As System.IO.Stream = IO.File.Open(StylePath, IO.FileMode.Open, IO.FileAccess.Read)
                    ' If the file holds any other root object, DirectCast throws, and the outer
                    ' Catch returns the default style.
                    obj = DirectCast(binform.Deserialize(mystream), CSToolTipStyle)
                    mystream.Close()
                End Using

                Return obj
            Else
                Return New CSToolTipStyle
            End If
        Catch ex As Exception
            ' This also covers the SerializationException that StyleBinder raises for a type it
            ' does not allow.
            Return New CSToolTipStyle
        End Try
    End Function

    ''' <summary>
    ''' Unlike Load, this has no Catch, so delete or write failures propagate to the caller.
    ''' </summary>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSToolTipStyle)

        If System.IO.File.Exists(StylePath) Then
            System.IO.File.Delete(StylePath)
        End If
        Dim binf As BinaryFormatter = New BinaryFormatter()
        Using mystream As System.IO.Stream = System.IO.File.Create(StylePath)
            binf.Serialize(mystream, Style)
        End Using
    End Sub

    <Category("ToolTip"), Description("Hiermit wählen Sie die Hintergrundfarbe der Tool-Tips aus.")>
    Public Property ToolTipBackColor As System.Drawing.Color

    <Category("ToolTip"), Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) der Tool-Tips aus.")>
    Public Property ToolTipForeColor As System.Drawing.Color

    <Category("ToolTip"), Description("Hiermit wählen Sie aus, ob der Tool-Tip als Sprechblase angezeigt werden soll.")>
    Public Property ToolTipIsBalloon As Boolean

    ''' <summary>
    ''' These values are the defaults Load returns when no usable style file exists.
    ''' </summary>
    Public Sub New()
        ToolTipBackColor = Color.FromArgb(255, 255, 192)
        ToolTipForeColor = Color.FromArgb(85, 89, 134)
        ToolTipIsBalloon = True
    End Sub

    'Only the style itself and its colours may be read from a style file.
    Private NotInheritable Class StyleBinder
        Inherits SerializationBinder

        ''' <summary>
        ''' Matching uses the full type name only and ignores assemblyName, so any assembly that
        ''' provides these names is accepted.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            Dim allowed As Type() = {GetType(CSToolTipStyle), GetType(System.Drawing.Color)}
            For Each t As Type In allowed
                If t.FullName = typeName Then
                    Return t
                End If
            Next
            Throw New SerializationException("Type not allowed: " & typeName)
        End Function
    End Class

End Class
