Imports System.Windows
Imports System.Windows.Controls
Imports System.Collections.Generic
Imports System.Text

''' <summary>
''' Shows a possibly shortened copy of its own Text in the underlying TextBlock while keeping the
''' full string in a private field. Each setter stores a value only when it differs, then calls
''' ChangeText, which rebuilds the shown text from the stored string and MaxLength and, while
''' SetToolTipAutomatic is on, puts the full string in the tooltip.
''' </summary>
Public Class CSTextBlockWPF
    Inherits TextBlock

#Region "DependencyProperty"
    Private _SetToolTipAutomatic As Boolean = True
    Private _MaxLength As Integer? = Nothing
    ''' <summary>
    ''' Full text as callers set it; MyBase.Text holds only the shortened form.
    ''' </summary>
    Private _Text As String

#Region "Properties"

    Public Property SetToolTipAutomatic As Boolean
        Get
            Return Me._SetToolTipAutomatic
        End Get
        Set(value As Boolean)
            If value.Equals(Me._SetToolTipAutomatic) = False Then
                Me._SetToolTipAutomatic = value
                ' Clearing here is needed because ChangeText only assigns the tooltip and never
                ' removes it.
                If value = False Then
                    Me.ToolTip = Nothing
                End If
                Me.ChangeText()
            End If
        End Set
    End Property

    Public Property MaxLength As Integer?
        Get
            Return Me._MaxLength
        End Get
        Set(value As Integer?)
            If value.Equals(Me._MaxLength) = False Then
                Me._MaxLength = value
                Me.ChangeText()
            End If
        End Set
    End Property

    Public Overloads Property Text As String
        Get
            Return Me._Text
        End Get
        Set(value As String)
            If String.Equals(value, Me._Text) = False Then
                Me._Text = value
                Me.ChangeText()
            End If
        End Set
    End Property
#End Region

#Region "Functions"
    Private Sub ChangeText()
        Dim t As New StringBuilder(Me.Text)
        If Me.MaxLength IsNot Nothing Then
            If t.Length > Me.MaxLength Then
                ' Keeps MaxLength-3 characters plus "...", so the result is exactly MaxLength
                ' long: MaxLength 5 turns "abcdefgh" into "ab...".
                If Me.MaxLength >= 3 Then
                    t.Remove(CInt(Me.MaxLength) - 3, t.Length - (CInt(Me.MaxLength) - 3))
                    t.Append("...")
                ElseIf Me.MaxLength < 3 Then
                    ' Too short for an ellipsis, so the text is just cut to MaxLength characters.
                    t.Remove(CInt(Me.MaxLength), t.Length - CInt(Me.MaxLength))
                End If
            End If
        End If
        MyBase.Text = t.ToString
        If Me.SetToolTipAutomatic = True Then
            Me.ToolTip = Me.Text
        End If
    End Sub

#End Region
#End Region

End Class
