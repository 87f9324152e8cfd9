' Converts between a Color and its text form, and Convert and ConvertBack share the same logic.
' The direction is chosen from the runtime type of value together with the requested targetType. A
' null value, an unmatched type pair or any exception leaves Binding.DoNothing, so the binding
' target keeps its current value. If a debugger is attached, an unmatched pair breaks into it.
Imports System.Globalization
Imports System.Windows
Imports System.Windows.Data
Imports System.Windows.Media

Namespace LocalConverters
<ValueConversion(GetType(String), GetType(Color))>
Public Class CSColorConverter
    Implements IValueConverter

    Public Function Convert(value As Object, targetType As System.Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.Convert
        Dim retVal As Object = Binding.DoNothing
        Try
            If value IsNot Nothing Then
                If TypeOf value Is Color AndAlso targetType.Equals(GetType(String)) Then
                    Dim ColorValue As Color = value
                    ' Color.ToString produces "#AARRGGBB" text, which
                    ' ColorConverter.ConvertFromString reads back. For example, opaque red becomes
                    ' "#FFFF0000".
                    retVal = ColorValue.ToString
                ElseIf TypeOf value Is String AndAlso targetType.Equals(GetType(Color)) Then
                    Dim ColorText As String = value
                    ' Unlike ConvertBack, blank text is passed to the parser here, and any
                    ' exception it throws ends in the catch as Binding.DoNothing.
                    retVal = ColorConverter.ConvertFromString(ColorText)
                Else
                    If Debugger.IsAttached Then
                        Debugger.Break()
                    End If
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then Debugger.Break()
            retVal = Binding.DoNothing
        End Try
        Return retVal
    End Function

    Public Function ConvertBack(value As Object, targetType As System.Type, parameter As Object, culture As CultureInfo) As Object Implements IValueConverter.ConvertBack
        Dim retVal As Object = Binding.DoNothing
        Try
            If value IsNot Nothing Then
                If TypeOf value Is Color AndAlso targetType.Equals(GetType(String)) Then
                    Dim ColorValue As Color = value
                    retVal = ColorValue.ToString
                ElseIf TypeOf value Is String AndAlso targetType.Equals(GetType(Color)) Then
                    Dim ColorText As String = value
                    ' Blank or whitespace text leaves Binding.DoNothing, so clearing the field
                    ' does not overwrite the source colour.
                    If Not String.IsNullOrWhiteSpace(ColorText) Then
                        retVal = ColorConverter.ConvertFromString(ColorText)
                    End If
                Else
                    If Debugger.IsAttached Then
                        Debugger.Break()
                    End If
                End If
            End If
        Catch ex As Exception
            retVal = Binding.DoNothing
        End Try
        Return retVal
    End Function
End Class
End Namespace
