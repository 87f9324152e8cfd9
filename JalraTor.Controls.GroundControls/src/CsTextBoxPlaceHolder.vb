' Builds a text box that users cannot type into, with a right-click menu of formatting and layout
' commands and an embedded rich text box. The constructor works in three stages: it creates every
' component, then arranges the menu items into a tree, then configures the box itself. Styling and
' language setup run last, once every menu item and the rich text box exist. The private fields
' give new instances a disabled link status, turn off editing, moving and sizing, and set zero
' digits after the decimal point.
Imports System.ComponentModel
Imports JalraTor.Shared
Imports JalraTor.Shared.SharedStructure
Imports JalraTor.Shared.SharedFunctionLanguage


Partial Public Class CsTextBoxPlaceHolder
    Inherits System.Windows.Forms.TextBox
#Region "private Vars"

#End Region

    ''' <summary>
    ''' Every component is created before any of them is wired up. Moving an Add call above its
    ''' matching New would pass Nothing to the item collection.
    ''' </summary>
    Public Sub New()

        '
        ' METoolTip
        '
        Me.MeToolTip = New System.Windows.Forms.ToolTip

        '
        'Flag
        '
        Me.Flag = New System.Windows.Forms.Label

        '
        'FlagFocus
        '
        Me.FlagFocus = New System.Windows.Forms.Label

        '
        'contextMenuPlaceHolder
        '
        Me.contextMenuPlaceHolder = New System.Windows.Forms.ContextMenuStrip

        '
        'contextMenuItemLabel
        '
        Me.contextMenuItemLabel = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemBorderStyle
        '
        Me.contextMenuItemBorderStyle = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemAlign
        '
        Me.contextMenuItemAlign = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemAlignLeft
        '
        Me.contextMenuItemAlignLeft = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemAlignCenter
        '
        Me.contextMenuItemAlignCenter = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemAlignRight
        '
        Me.contextMenuItemAlignRight = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemMoveable
        '
        Me.contextMenuItemMoveable = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemSizeable
        '
        Me.contextMenuItemSizeable = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemFont
        '
        Me.contextMenuItemFont = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemBackGround
        '
        Me.contextMenuItemBackGround = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemBackColorSelect
        '
        Me.contextMenuItemBackColorSelect = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemBackColorBackGround
        '
        Me.contextMenuItemBackColorBackGround = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemForeGround
        '
        Me.contextMenuItemForeGround = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemForeColorSelect
        '
        Me.contextMenuItemForeColorSelect = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemForeColorForeGround
        '
        Me.contextMenuItemForeColorForeGround = New System.Windows.Forms.ToolStripMenuItem

        '
        'contextMenuItemDelete
        '
        Me.contextMenuItemDelete = New System.Windows.Forms.ToolStripMenuItem

        '
        'tmpPicLink
        '
        Me.tmpPicLink = New System.Windows.Forms.PictureBox

        '
        'tmpPicStatus
        '
        Me.tmpPicStatus = New System.Windows.Forms.PictureBox

        ''
        ''_RTF
        ''
        _rtf = New CSRichTextBox()

        ' The top-level menu has twelve entries in this order: Label, separator, BorderStyle,
        ' BackGround, ForeGround, Font, Align, separator, Moveable, Sizeable, separator, Delete.
        ' The three separators are created inline, so no field refers to them.
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemLabel)
        Me.contextMenuPlaceHolder.Items.Add(New ToolStripSeparator())
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemBorderStyle)
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemBackGround)
        ' The BackGround submenu holds two entries, the select item followed by the background
        ' item.
        Me.contextMenuItemBackGround.DropDownItems.Add(Me.contextMenuItemBackColorSelect)
        Me.contextMenuItemBackGround.DropDownItems.Add(Me.contextMenuItemBackColorBackGround)
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemForeGround)
        ' The ForeGround submenu mirrors BackGround, with the select item first and the foreground
        ' item second.
        Me.contextMenuItemForeGround.DropDownItems.Add(Me.contextMenuItemForeColorSelect)
        Me.contextMenuItemForeGround.DropDownItems.Add(Me.contextMenuItemForeColorForeGround)
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemFont)
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemAlign)
        ' The Align submenu lists its three choices as left, center, right.
        Me.contextMenuItemAlign.DropDownItems.Add(Me.contextMenuItemAlignLeft)
        Me.contextMenuItemAlign.DropDownItems.Add(Me.contextMenuItemAlignCenter)
        Me.contextMenuItemAlign.DropDownItems.Add(Me.contextMenuItemAlignRight)
        Me.contextMenuPlaceHolder.Items.Add(New ToolStripSeparator())
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemMoveable)
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemSizeable)
        Me.contextMenuPlaceHolder.Items.Add(New ToolStripSeparator())
        Me.contextMenuPlaceHolder.Items.Add(Me.contextMenuItemDelete)

        ' Once this menu is assigned, right-clicking opens it in place of the standard TextBox
        ' edit menu.
        Me.ContextMenuStrip = Me.contextMenuPlaceHolder
        ' An arrow cursor replaces the text I-beam, which fits a box the user cannot type into.
        Me.Cursor = Cursors.Arrow
        ' With AutoSize off, the box keeps whatever height it is given instead of following the
        ' font height.
        Me.AutoSize = False
        ' With ReadOnly set, the text can change only through code, not through the keyboard.
        Me.ReadOnly = True
        ' The embedded rich text box gets the same treatment: no border and no typing.
        _rtf.BorderStyle = BorderStyle.None
        _rtf.ReadOnly = True
        ' These calls come after every item has been created and added, so they run against the
        ' finished menu tree.
        Me.SetCsStyle()
        Me.SetLanguage(True)
    End Sub

#Region "private Vars"

    ''' <summary>
    ''' Link status starts as Disabled until something assigns a different value.
    ''' </summary>
    Private _LinkStatus As CsTextBoxPlaceHolder.enumLinkStatus = CsTextBoxPlaceHolder.enumLinkStatus.Disabled
    ''' <summary>
    ''' Editing, moving and sizing all start off, so each must be switched on explicitly.
    ''' </summary>
    Private _Editable As Boolean = False
    Private _Moveable As Boolean = False
    Private _Sizeable As Boolean = False
    ''' <summary>
    ''' The default is zero digits after the decimal point.
    ''' </summary>
    Private _NumDigitsAfterDecimal As Integer = 0

    '' contextMenuPlaceHolder
    ''

    '' contextMenuItemLabel
    ''

    '' contextMenuItemBorderStyle
    ''

    '' contextMenuItemAlign
    ''

    '' contextMenuItemAlignLeft
    ''

    '' contextMenuItemAlignCenter
    ''

    '' contextMenuItemAlignRight
    ''

    '' contextMenuItemMoveable
    ''

    '' contextMenuItemSizeable
    ''

    '' contextMenuItemFont
    ''

    '' contextMenuItemBackGround
    ''

    '' contextMenuItemBackColorSelect
    ''

    '' contextMenuItemBackColorBackGround
    ''

    '' contextMenuItemForeGround
    ''

    '' contextMenuItemForeColorSelect
    ''

    '' contextMenuItemForeColorForeGround
    ''

    '' contextMenuItemDelete
    ''


    '' tmpPicLink
    ''

    '' tmpPicStatus
    ''


#End Region

End Class
