Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses

Namespace ViewController

    ''' <summary>
    ''' The view model of a CSButton, kept as the resource "dat" in the button's scope: the button
    ''' copies its properties here whenever its ExistingRecords, Text or CsLanguage changes, and a
    ''' template binds to them.
    ''' </summary>
    Public Class CSButtonDataContext
        Inherits clsBaseDependencyObject

        ''' <summary>
        ''' Starts at enumButtonArt.None, so a template bound to ButtonArt sees no art until a value
        ''' is assigned.
        ''' </summary>
        Private _ButtonArt As enumButtonArt = enumButtonArt.None
        Public Property ButtonArt As enumButtonArt
            Get
                Return _ButtonArt
            End Get
            Set(value As enumButtonArt)
                ' Every setter in this class passes its backing field and the new value to the
                ' inherited SetProperty. Whatever that base method does when a value changes is
                ' therefore the same for all eight properties.
                SetProperty(_ButtonArt, value)
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 0. Nothing in this class derives a look from the count, so a template has to
        ''' combine it with ExistingRecordsShow itself.
        ''' </summary>
        Private _ExistingRecords As Long
        Public Property ExistingRecords As Long
            Get
                Return _ExistingRecords
            End Get
            Set(value As Long)
                SetProperty(_ExistingRecords, value)
            End Set
        End Property

        Private _ButtonOptionActiveClick As Boolean
        Public Property ButtonOptionActiveClick As Boolean
            Get
                Return _ButtonOptionActiveClick
            End Get
            Set(value As Boolean)
                SetProperty(_ButtonOptionActiveClick, value)
            End Set
        End Property

        Private _Text As String
        Public Property Text As String
            Get
                Return _Text
            End Get
            Set(value As String)
                SetProperty(_Text, value)
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False here and changes only when a value is assigned.
        ''' </summary>
        Private _ExistingRecordsShow As Boolean
        Public Property ExistingRecordsShow As Boolean
            Get
                Return _ExistingRecordsShow
            End Get
            Set(value As Boolean)
                SetProperty(_ExistingRecordsShow, value)
            End Set
        End Property

        ''' <summary>
        ''' A plain string kept apart from Text. Nothing in this class fills it from CsLanguage, so
        ''' it stays Nothing until it is set.
        ''' </summary>
        Private _CsToolTip As String
        Public Property CsToolTip As String
            Get
                Return _CsToolTip
            End Get
            Set(value As String)
                SetProperty(_CsToolTip, value)
            End Set
        End Property

        ''' <summary>
        ''' Holds the language entry itself. This class does not resolve it into Text or CsToolTip,
        ''' and LanguageAlternative only records which of its variants is meant.
        ''' </summary>
        Private _CsLanguage As JalraTor.Language.TextType
        Public Property CsLanguage As JalraTor.Language.TextType
            Get
                Return _CsLanguage
            End Get
            Set(value As JalraTor.Language.TextType)
                SetProperty(_CsLanguage, value)
            End Set
        End Property

        Private _LanguageAlternative As Boolean
        Public Property LanguageAlternative As Boolean
            Get
                Return _LanguageAlternative
            End Get
            Set(value As Boolean)
                SetProperty(_LanguageAlternative, value)
            End Set
        End Property

    End Class

End Namespace
