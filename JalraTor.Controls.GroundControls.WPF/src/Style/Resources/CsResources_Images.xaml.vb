' Holds image resources whose XAML-declared keys each name a StyleSheetOptions image property.
' LoadStyle replaces each value with that image converted by CsFunction.ImageToImageSource.
Imports System.Windows

Namespace Style.Resources
Partial Public Class Images

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private Sub SetImageSource(Key As String, Image As Drawing.Image)
        Dim ImgSource As Media.ImageSource = CsFunction.ImageToImageSource(Image)
        Me(Key) = ImgSource
    End Sub

    Public Sub LoadStyle(CSStyle As JalraTor.Style.StyleSheetOptions)
        If CSStyle IsNot Nothing Then
            Dim StyleToBeSet As Type = GetType(JalraTor.Style.StyleSheetOptions)

            ' Keys are copied first because assigning Me(Key) would change the live Keys
            ' collection during the loop. A key with no matching property makes GetProperty return
            ' Nothing and GetValue throw.
            For Each Key As Object In New ArrayList(Me.Keys)
                SetImageSource(CStr(Key), CType(StyleToBeSet.GetProperty(CStr(Key)).GetValue(CSStyle), Drawing.Image))
            Next
        End If
    End Sub
End Class
End Namespace
