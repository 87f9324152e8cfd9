Namespace Dialog_Customization.Dialogs

    ''' <summary>
    ''' The image dialog of the HTML editor: chooses an image file; the editor inserts it by its
    ''' file URL.
    ''' </summary>
    Public Class HTMLControl_ImageDialog
        Inherits CsDialog_FileLoad
        Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.IImageDialog

        Public Sub New()
            ' The title falls back to "" when no language object is loaded; each filter entry
            ' pairs a label with its extension, separated by "|".
            MyBase.New(If(JalraTor.Language.CSLanguageInit.CSlanguage Is Nothing, "", JalraTor.Language.CSLanguageInit.CSlanguage.tt_TextEditor_Image),
                       JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.LastFolder,
                       New String() {"PNG|png", "JPEG|jpg", "GIF|gif", "Bitmap|bmp"}, False)
        End Sub

        Public ReadOnly Property ImageSource As String Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.IImageDialog.ImageSource
            Get
                Return If(SelectedFile = "", "", New Uri(SelectedFile).AbsoluteUri)
            End Get
        End Property

        ''' <summary>
        ''' Overloads hides the base ShowDialog so that the interface member is met by a public
        ''' method that simply runs the base dialog.
        ''' </summary>
        Public Overloads Function ShowDialog() As DialogResult Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.IImageDialog.ShowDialog
            Return MyBase.ShowDialog()
        End Function

    End Class

End Namespace
