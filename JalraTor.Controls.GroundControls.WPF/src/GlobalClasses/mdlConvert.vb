Option Strict On
Option Explicit On

Imports System.Windows.Media
Imports System.Text.RegularExpressions


Namespace GlobalClasses
    Module mdlConvert

        ''' <summary>
        ''' Color must not be Nothing. Text the converter cannot read throws a FormatException from
        ''' ColorConverter.
        ''' </summary>
        Friend Function ConvertFromString(ByVal Color As String) As System.Windows.Media.Color

            If Not Color.StartsWith("#") Then

                Dim fNonHexDigit As Regex = New Regex("[^a-fA-F0-9]")
                ' A "#" is added unless the text contains a character that is not a hex digit, e.g.
                ' "FF0000" becomes "#FF0000".
                If fNonHexDigit.Match(Color).Success = False Then Color = "#" & Color

            End If

            Dim fColor = System.Windows.Media.ColorConverter.ConvertFromString(Color)
            ' A Nothing result from the converter becomes the default Color value.
            Return If(fColor Is Nothing, Nothing, DirectCast(fColor, System.Windows.Media.Color))

        End Function

    End Module
End Namespace
