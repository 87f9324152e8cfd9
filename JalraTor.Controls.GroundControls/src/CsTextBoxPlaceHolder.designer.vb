Imports CSSharedFunctionLanguage.CSSharedFunctionLanguage.clsFunctionLanguage
Imports CSSystemInformation.CSSystemInformation
Imports CSSystemInformation.CSSystemInformation.clsFunctionSI
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Shared.SharedFunctionLanguage.CSSharedFunctionLanguage.clsFunctionLanguage
Imports JalraTor.Shared.SharedFunction.CSSharedFunction.SelectedLanguageClass
Imports JalraTor.Shared.SharedAllgFunctions.CSSharedAllgFunctions
Imports JalraTor.Shared.SharedFunction.CSSharedFunction.RTFConvert

Imports System.Drawing.Printing
Imports System.Math

Partial Public Class CsTextBoxPlaceHolder
	Inherits TextBox

#Region "Deklarationen"
	''' <summary>
	''' Zeigt Link_Click-Ereignis an (angeklickter Link im Textbox-PlaceHolder)
	''' </summary>
	Public Event Link_Click As Link_ClickEventHandler


	Private WithEvents MeToolTip As ToolTip
	Private WithEvents Flag As Label
	Private WithEvents FlagFocus As Label

	Private WithEvents contextMenuPlaceHolder As ContextMenuStrip

	Private WithEvents contextMenuItemLabel As ToolStripMenuItem
	Private WithEvents contextMenuItemBorderStyle As ToolStripMenuItem
	Private WithEvents contextMenuItemAlign As ToolStripMenuItem
	Private WithEvents contextMenuItemAlignLeft As ToolStripMenuItem
	Private WithEvents contextMenuItemAlignCenter As ToolStripMenuItem
	Private WithEvents contextMenuItemAlignRight As ToolStripMenuItem
	Private WithEvents contextMenuItemMoveable As ToolStripMenuItem
	Private WithEvents contextMenuItemSizeable As ToolStripMenuItem
	Private WithEvents contextMenuItemFont As ToolStripMenuItem
	Private WithEvents contextMenuItemBackGround As ToolStripMenuItem
	Private WithEvents contextMenuItemBackColorSelect As ToolStripMenuItem
	Private WithEvents contextMenuItemBackColorBackGround As ToolStripMenuItem
	Private WithEvents contextMenuItemForeGround As ToolStripMenuItem
	Private WithEvents contextMenuItemForeColorSelect As ToolStripMenuItem
	Private WithEvents contextMenuItemForeColorForeGround As ToolStripMenuItem
	Private WithEvents contextMenuItemDelete As ToolStripMenuItem

	Private WithEvents tmpPicLink As PictureBox
	Private WithEvents tmpPicStatus As PictureBox

	Private _PicEnabled As Image
	Private _PicDisabled As Image
	Private _PicActive As Image
	Private _rtf As CSRichTextBox

#End Region

#Region "Event"
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)

		If MeToolTip IsNot Nothing Then MeToolTip.Dispose() : MeToolTip = Nothing
		If Flag IsNot Nothing Then Flag.Dispose() : Flag = Nothing
		If FlagFocus IsNot Nothing Then FlagFocus.Dispose() : FlagFocus = Nothing

		If contextMenuPlaceHolder IsNot Nothing Then contextMenuPlaceHolder.Dispose() : contextMenuPlaceHolder = Nothing

		If contextMenuItemLabel IsNot Nothing Then contextMenuItemLabel.Dispose() : contextMenuItemLabel = Nothing
		If contextMenuItemBorderStyle IsNot Nothing Then contextMenuItemBorderStyle.Dispose() : contextMenuItemBorderStyle = Nothing
		If contextMenuItemAlign IsNot Nothing Then contextMenuItemAlign.Dispose() : contextMenuItemAlign = Nothing
		If contextMenuItemAlignLeft IsNot Nothing Then contextMenuItemAlignLeft.Dispose() : contextMenuItemAlignLeft = Nothing
		If contextMenuItemAlignCenter IsNot Nothing Then contextMenuItemAlignCenter.Dispose() : contextMenuItemAlignCenter = Nothing
		If contextMenuItemAlignRight IsNot Nothing Then contextMenuItemAlignRight.Dispose() : contextMenuItemAlignRight = Nothing

		If contextMenuItemMoveable IsNot Nothing Then contextMenuItemMoveable.Dispose() : contextMenuItemMoveable = Nothing
		If contextMenuItemSizeable IsNot Nothing Then contextMenuItemSizeable.Dispose() : contextMenuItemSizeable = Nothing
		If contextMenuItemFont IsNot Nothing Then contextMenuItemFont.Dispose() : contextMenuItemFont = Nothing
		If contextMenuItemBackGround IsNot Nothing Then contextMenuItemBackGround.Dispose() : contextMenuItemBackGround = Nothing
		If contextMenuItemBackColorSelect IsNot Nothing Then contextMenuItemBackColorSelect.Dispose() : contextMenuItemBackColorSelect = Nothing
		If contextMenuItemBackColorBackGround IsNot Nothing Then contextMenuItemBackColorBackGround.Dispose() : contextMenuItemBackColorBackGround = Nothing
		If contextMenuItemForeGround IsNot Nothing Then contextMenuItemForeGround.Dispose() : contextMenuItemForeGround = Nothing
		If contextMenuItemForeColorForeGround IsNot Nothing Then contextMenuItemForeColorForeGround.Dispose() : contextMenuItemForeColorForeGround = Nothing

		If contextMenuItemDelete IsNot Nothing Then contextMenuItemDelete.Dispose() : contextMenuItemDelete = Nothing

		If tmpPicLink IsNot Nothing Then tmpPicLink.Dispose() : tmpPicLink = Nothing

		If tmpPicStatus IsNot Nothing Then tmpPicStatus.Dispose() : tmpPicStatus = Nothing

		' The link images belong to the shared TextBoxPlaceHolderStyle, so they are only let go.
		_PicEnabled = Nothing
		_PicDisabled = Nothing
		_PicActive = Nothing

		If _rtf IsNot Nothing Then _rtf.Dispose() : _rtf = Nothing

		MyBase.Dispose(disposing)
	End Sub

#End Region

#Region "Properties"
	Public Property LinkStatus() As enumLinkStatus
		Get
			Return _LinkStatus
		End Get
		Set
			_LinkStatus = Value
			If _LinkStatus = enumLinkStatus.Enabled Then
				tmpPicLink.Enabled = True
				tmpPicLink.Image = _PicEnabled
			Else
				tmpPicLink.Enabled = False
				tmpPicLink.Image = _PicDisabled
			End If

		End Set
	End Property

	Private _TranslationNormal As String

	Private _TranslationToolTipNormal As Object

	Private _PlaceHolderLink As clsPlaceHolderLink

	Private _DocumentBillStatus As enumDocumentBillStatus

	Private _PlaceHolderCharacter As enumPlaceHolderCharacter

#End Region


End Class
