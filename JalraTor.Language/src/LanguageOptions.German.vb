Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Text.RegularExpressions

Partial Class LanguageOptions

    ''' <summary>
    ''' Writes this language to a file that Load reads back.
    ''' </summary>
    Public Sub Save(ByVal LanguagePfad As String)
        Dim Frmt As New BinaryFormatter
        Using Strm As Stream = File.Create(LanguagePfad)
            Frmt.Serialize(Strm, Me)
        End Using
    End Sub

    ''' <summary>
    ''' Builds the German language: every caption still Nothing gets the label that its Description quotes
    ''' ('...'); where it quotes none, the Description's own text, or without a Description the name after
    ''' its last "_" (a ToolTip that quotes none stays empty). The other parts (error messages, list-view
    ''' menu) get their German defaults. Saves it to LanguagePfad and returns it.
    ''' </summary>
    Public Shared Function SaveGerman(ByVal LanguagePfad As String) As LanguageOptions
        Dim German As New LanguageOptions With {.Language = "Deutsch"}
        For Each Prop As PropertyInfo In GetType(LanguageOptions).GetProperties()
            If Not Prop.CanWrite OrElse Prop.GetIndexParameters.Length > 0 OrElse Prop.GetValue(German) IsNot Nothing Then Continue For
            Dim Desc As DescriptionAttribute = Prop.GetCustomAttribute(Of DescriptionAttribute)()
            Dim Label As String = Regex.Match(If(Desc Is Nothing, "", Desc.Description), "'([^']*)'?").Groups(1).Value
            If Label = "" AndAlso Not Prop.Name.Contains("ToolTip") Then Label = If(Desc Is Nothing, Prop.Name.Substring(Prop.Name.LastIndexOf("_") + 1), Desc.Description)
            Select Case Prop.PropertyType
                Case GetType(String) : Prop.SetValue(German, Label)
                Case GetType(Text) : Prop.SetValue(German, New Text(Label))
                Case GetType(TextType) : Prop.SetValue(German, New TextType With {.Normal = New Text(Label)})
                Case GetType(Menu) : Prop.SetValue(German, New Menu With {.Text = Label})
                Case Else : Prop.SetValue(German, Activator.CreateInstance(Prop.PropertyType))
            End Select
        Next
        German.Save(LanguagePfad)
        Return German
    End Function

End Class
