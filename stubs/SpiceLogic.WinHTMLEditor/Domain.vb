' Stand-in for the SpiceLogic WinForms HTML Editor: the option, dialog and event-argument types its host sets and handles.
Namespace SpiceLogic.HtmlEditorControl.Domain.BOs

    Public Enum EditorModes
        Design = 0
        Source = 1
        [ReadOnly] = 2
    End Enum

    Public Enum DocTypes
        None = 0
        HTML4Strict = 1
        HTML4Transitional = 2
        XHTML1Strict = 3
        XHTML1Transitional = 4
        HTML5 = 5
    End Enum

    Public Class EditorOptions
        Public Property ConvertFileUrlsToLocalPaths As Boolean = True
        Public Property CustomDOCTYPE As String
        Public Property DOCTYPEOverrideOptions As DocTypes = DocTypes.None
        Public Property FooterTagNavigatorFont As Font
        Public Property FooterTagNavigatorTextColor As Color = Color.Teal
        Public Property FTPSettingsForRemoteResources As New UserOptions.FTPSettings
    End Class

    Public Class SpellCheckOptions
        Public Property CurlyUnderlineImageFilePath As String
        Public Property DictionaryFile As DesignTime.DictionaryFileInfo
        Public Property WaitAlertMessage As String
    End Class

End Namespace

Namespace SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions

    Public Class FTPSettings
        Public Enum ConnectionModes
        Active = 0
        Passive = 1
        End Enum
        Public Property ConnectionMode As ConnectionModes = ConnectionModes.Active
        Public Property Host As String
        Public Property Password As String
        Public Property Port As String
        Public Property RemoteFolderPath As String
        Public Property Timeout As Integer = 4000
        Public Property UrlOfTheRemoteFolderPath As String
        Public Property UserName As String
    End Class

End Namespace

Namespace SpiceLogic.HtmlEditorControl.Domain.DesignTime

    Public Class DictionaryFileInfo
        Public Property AffixFilePath As String
        Public Property DictionaryFilePath As String
        Public Property EnableUserDictionary As Boolean = True
        Public Property UserDictionaryFilePath As String
    End Class

End Namespace

Namespace SpiceLogic.HtmlEditorControl.Domain.BOs.EditorEventArgs

    ''' <summary>
    ''' A find request of the search dialog.
    ''' </summary>
    Public Class SearchEventArg
        Inherits EventArgs

        Public Enum SearchDirection
            Down
            Up
        End Enum

        Public Sub New(SearchText As String, Dialog As Object)
            Me.SearchText = SearchText
            Me.Dialog = Dialog
        End Sub

        Public ReadOnly Property SearchText As String
        Public ReadOnly Property Dialog As Object
        Public Property Direction As SearchDirection = SearchDirection.Down
        Public Property MatchCase As Boolean
        Public Property MatchWholeWordOnly As Boolean
        Public Property SearchFinishedMessageBoxCaption As String
        Public Property SearchFinishedMessage As String
    End Class

    ''' <summary>
    ''' Replaces the selected match, then finds the next one.
    ''' </summary>
    Public Class ReplaceEventArg
        Inherits SearchEventArg

        Public Sub New(SearchText As String, ReplaceText As String, Dialog As Object)
            MyBase.New(SearchText, Dialog)
            Me.ReplaceText = ReplaceText
        End Sub

        Public ReadOnly Property ReplaceText As String
    End Class

    Public Class ReplaceAllEventArg
        Inherits EventArgs

        Public Sub New(SearchText As String, ReplaceText As String, Dialog As Object)
            Me.SearchText = SearchText
            Me.ReplaceText = ReplaceText
            Me.Dialog = Dialog
        End Sub

        Public ReadOnly Property SearchText As String
        Public ReadOnly Property ReplaceText As String
        Public ReadOnly Property Dialog As Object
        Public Property MatchCase As Boolean
        Public Property MatchWholeWordOnly As Boolean
        Public Property ReplaceFinishedMessageBoxCaption As String
        ''' <summary>
        ''' "{0}" takes the number of replacements.
        ''' </summary>
        Public Property ReplaceFinishedMessage As String
    End Class

End Namespace

Namespace SpiceLogic.HtmlEditorControl.Domain.Dialogs

    Public Interface ISearchDialog
        Property PreloadedSearchText As String
        Event FindNextClicked As EventHandler(Of BOs.EditorEventArgs.SearchEventArg)
        Event ReplaceClicked As EventHandler(Of BOs.EditorEventArgs.ReplaceEventArg)
        Event ReplaceAllClicked As EventHandler(Of BOs.EditorEventArgs.ReplaceAllEventArg)
        Event DialogClosed As EventHandler(Of EventArgs)
        Function ShowDialog() As DialogResult
    End Interface

    ''' <summary>
    ''' Picks an image; on OK the editor inserts an img tag with ImageSource.
    ''' </summary>
    Public Interface IImageDialog
        ReadOnly Property ImageSource As String
        Function ShowDialog() As DialogResult
    End Interface

    ''' <summary>
    ''' Picks a symbol; on OK the editor inserts SelectedSymbol.
    ''' </summary>
    Public Interface ISymbolDialog
        ReadOnly Property SelectedSymbol As String
        Function ShowDialog() As DialogResult
    End Interface

End Namespace
