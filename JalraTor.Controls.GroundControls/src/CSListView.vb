' A Windows Forms list view that owner-draws selected rows, search hits and column headers in the
' shared style sheet's colours. It scales fonts, row height and images by a factor taken from the
' hosting form. It also replaces the right-click menu over the header with its own menu for
' clearing the sort, resetting column widths, configuring columns, exporting and an optional
' reload. Sorting runs from ColumnClick through ColumnSort and SortAscending into fncColumnClick,
' which installs a ListViewItemComparer; inLoad suspends that comparer for bulk loads and must be
' set back to False afterwards. Drag and drop inside the control moves or copies the selected rows
' and reports them through events, while _SelectedItem acts as the keyboard cursor shared by the
' fncSelect* methods and the selection handlers. SetItems, SetItem, ClearItems, AfterClearItems
' and setColumnText use Invoke to run on the control's thread before they touch Items or Columns.
Option Explicit On
Option Infer On

Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles
Imports System.Drawing
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices
Imports JalraTor.Style
Imports JalraTor.Structures
Imports System.IO

''' <summary>
''' Holds its own toolbar-style state (sort column, selection cursor, drag indicator, user-activity
''' flags) alongside the base ListView; CSReadOnly makes the check and selection handlers revert
''' user changes instead of reporting them.
''' </summary>
Public Class CSListView
	Inherits System.Windows.Forms.ListView

	''' <summary>
	''' Über diese Action wird es dem Entwickler ermöglicht, die aktuellen Items zu reloaden.
	''' </summary>
	Private _ActionReload As Action
	''' <summary>
	''' Setting this property also keeps the header menu in step: a Reload entry and a separator are
	''' added to the top only when the action goes from Nothing to a value, and removed only when it
	''' goes back to Nothing, so assigning a second non-null action never adds them twice.
	''' </summary>
	Public Property ActionReload As Action
		Get
			Return _ActionReload
		End Get
		Set
			If Value Is Nothing AndAlso _ActionReload IsNot Nothing Then
				' Both removals are at index 0 because the Reload entry and its separator are
				' always the first two items while an action is set.
				_cmnuRestoreMyHeaderContext.Items.RemoveAt(0)
				_cmnuRestoreMyHeaderContext.Items.RemoveAt(0)
			ElseIf _ActionReload Is Nothing AndAlso Value IsNot Nothing Then
				' The separator goes in first and Reload is then inserted in front of it, so the
				' final order is Reload, separator, then the original items.
				_cmnuRestoreMyHeaderContext.Items.Insert(0, New ToolStripSeparator())
				_cmnuRestoreMyHeaderContext.Items.Insert(0, _cmnuReload)
			End If
			_ActionReload = Value
		End Set
	End Property
	''' <summary>
	''' Called by the Reload menu item; does nothing when no action is set.
	''' </summary>
	Protected Sub OnActionReload()
		If ActionReload IsNot Nothing Then
			ActionReload.Invoke()
		End If
	End Sub

	''' <summary>
	''' (1,1) marks a factor that has not been looked up yet; AutoScaleValue replaces it on first
	''' read.
	''' </summary>
	Dim _AutoScaleValue As New SizeF(1, 1)
	Private ReadOnly Property AutoScaleValue As SizeF
		Get
			' The factor is queried again while the cached value is still empty or exactly (1,1),
			' so a form that really scales by 1 is asked on every read; any other result is kept
			' for the life of the control.
			If _AutoScaleValue.IsEmpty Or (Not _AutoScaleValue.IsEmpty AndAlso _AutoScaleValue.Height = 1 AndAlso _AutoScaleValue.Width = 1) Then
				_AutoScaleValue = JalraTor.Forms.Form.CSForm.GetScaleValue(Me)
			End If
			Return _AutoScaleValue
		End Get
	End Property
	''' <summary>
	''' HasParentChange makes sure the container's Layout event is hooked only once, DoChangeLayout
	''' blocks re-entry into ChangeLayout, and HasChangedLayout makes ChangeLayout do its work a
	''' single time.
	''' </summary>
	Dim HasParentChange As Boolean = False
	Dim DoChangeLayout As Boolean = False
	Dim HasChangedLayout As Boolean = False
	''' <summary>
	''' Unscaled row height in pixels; SetHeight multiplies it by the vertical scale factor.
	''' </summary>
	Dim BaseHeight = 16
	''' <summary>
	''' Once the control has a parent, this looks for the enclosing container control and hooks its
	''' Layout event to ChangeLayout. If no container exists yet, it listens to ParentChanged on the
	''' topmost ancestor instead, so the hookup is tried again once that ancestor is placed into a
	''' container.
	''' </summary>
	Private Sub _ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
		If Not HasParentChange AndAlso TypeOf sender Is Control AndAlso sender.Parent IsNot Nothing Then
			Dim ParentContainerControl As ContainerControl = JalraTor.Forms.Form.CSForm.GetContainerControlByBaseControl(sender)
			If ParentContainerControl IsNot Nothing Then
				AddHandler ParentContainerControl.Layout, AddressOf ChangeLayout
				HasParentChange = True
			Else
				SetParentChangedAddHandler(Parent)
			End If
		End If
	End Sub
	''' <summary>
	''' Walks up recursively and hooks only the root of the current parent chain, because that is
	''' the control whose parent changes when the whole chain is attached.
	''' </summary>
	Private Sub SetParentChangedAddHandler(ByVal target As Control)
		If target.Parent IsNot Nothing Then
			SetParentChangedAddHandler(target.Parent)
		Else
			AddHandler target.ParentChanged, AddressOf _ParentChanged
		End If
	End Sub
	''' <summary>
	''' Row height is driven through the small image list, since the list view makes rows at least
	''' as tall as its small images. With an existing list the image width keeps its aspect ratio: a
	''' 16x16 list and itemHeight 24 give factor 16/24 and width 24. Without a list, an empty
	''' ImageList is attached whose width is 16 times the horizontal scale.
	''' </summary>
	Private Sub SetHeight(ByVal targetListView As CSListView, ByVal itemHeight As Integer)
		Dim imageWidth As Integer = 16
		If targetListView.SmallImageList IsNot Nothing Then
			Dim factor As Double = targetListView.SmallImageList.ImageSize.Height / itemHeight
			imageWidth = CInt(targetListView.SmallImageList.ImageSize.Width / factor)
		Else
			imageWidth = CInt(imageWidth * AutoScaleValue.Width)
			Dim groupImageList = New ImageList()
			targetListView.SmallImageList = groupImageList
		End If
		targetListView.SmallImageList.ImageSize = New Size(imageWidth, itemHeight)
	End Sub
	Private Sub SetHeight()
		' BaseHeight 16 at a vertical factor of 1.25 gives a row height of 20.
		SetHeight(Me, CInt(BaseHeight * AutoScaleValue.Height))
	End Sub

	''' <summary>
	''' Scales position and size separately per axis; (10,20,100,30) at factor (1.5,1.25) becomes
	''' (15,25,150,38), since CInt rounds 37.5 to the even 38.
	''' </summary>
	Public Function Scal(ByVal Size As Rectangle) As Rectangle
		Return New Rectangle(CInt((Size.X * AutoScaleValue.Width)), CInt((Size.Y * AutoScaleValue.Height)), CInt((Size.Width * AutoScaleValue.Width)), CInt((Size.Height * AutoScaleValue.Height)))
	End Function

#Region "Declare and Windows API"
	''' <summary>
	''' Used by the context-menu Opening handler with EnumWindowCallBack to find the header's screen
	''' rectangle.
	''' </summary>
	Private Declare Function EnumChildWindows Lib "user32.Dll" (ByVal hWndParent As IntPtr, ByVal callBackFunc As EnumWinCallBack, ByVal lParam As IntPtr) As Integer
	''' <summary>
	''' Fills a RECT in screen coordinates, which is why the header hit test compares it with
	''' Control.MousePosition.
	''' </summary>
	Private Declare Function GetWindowRect Lib "user32.dll" (ByVal hWnd As IntPtr, ByRef lpRect As RECT) As Boolean
	''' <summary>
	''' Used by GetSubItemZeroRect to send LVM_GETHEADER and HDM_GETITEMRECT; the IntPtr lParam lets
	''' it pass an unmanaged RECT buffer.
	''' </summary>
	<DllImport("User32.dll", CharSet:=CharSet.Auto)>
	Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
	End Function
	''' <summary>
	''' Reads the horizontal scroll position so header coordinates can be turned into list
	''' coordinates.
	''' </summary>
	<DllImport("user32.dll")>
	Private Shared Function GetScrollInfo(ByVal hWnd As IntPtr, ByVal fnBar As ScrollBarDirection, ByRef lpsi As SCROLLINFO) As Integer
	End Function

	''' <summary>
	''' Raised while the moved column temporarily holds its new DisplayIndex; see OnColumnReordered.
	''' </summary>
	Public Event AfterColumnReordered()
	''' <summary>
	''' CopyItem and CopyItemToItem receive the originals of copied rows, while MoveItem and
	''' MoveItemToItem receive the inserted clones.
	''' </summary>
	Public Event CopyItem(ByRef tmpItem() As ListViewItem)
	Public Event MoveItem(ByRef tmpItem() As ListViewItem)
	''' <summary>
	''' Raised on every DragOver with AllowDrag preset to True; a handler that sets it to False
	''' makes the target reject the drop.
	''' </summary>
	Public Event AllowDragItemToItem(ByVal ToItem As ListViewItem, ByRef MoveItems() As ListViewItem, ByRef AllowDrag As Boolean)
	Public Event CopyItemToItem(ByVal ToItem As ListViewItem, ByRef CopyItems() As ListViewItem)
	Public Event MoveItemToItem(ByVal ToItem As ListViewItem, ByRef MoveItems() As ListViewItem)
	Public Event ItemSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs)
	Public Event ItemActivated(ByVal sender As Object, ByVal e As System.EventArgs)
	Public Event SendDelete(ByVal sender As Object)
	Public Event SetHelpText(ByVal Text As String)
	''' <summary>
	''' Raised only when AllowCheckOnDoubleClick is off, the view is Details with check boxes, and
	''' the check came from a single click or Space rather than a double click.
	''' </summary>
	Public Event UserCheckedChange_2(ByVal sender As Object, ByVal item As System.Windows.Forms.ListViewItem)
	Public Event UserCheckedChange(ByVal sender As Object, ByVal CheckedState As Boolean)
	''' <summary>
	''' Private event handled by Me_ReadOnlyChanged so the colours and help text follow CSReadOnly.
	''' </summary>
	Private Event CSReadOnlyChanged()

	Private WithEvents MeToolTip As New ToolTip
	''' <summary>
	''' Follows whatever strip is in ContextMenuStrip, so its Opening event can be intercepted when
	''' the user right-clicks the header.
	''' </summary>
	Private WithEvents _cmnuMyContext As ContextMenuStrip = Nothing
	''' <summary>
	''' Header menu shown in place of the normal strip; the constructor fills it and ActionReload
	''' adds or removes the top two entries.
	''' </summary>
	Private WithEvents _cmnuRestoreMyHeaderContext As ContextMenuStrip = New ContextMenuStrip
	Private WithEvents _cmnuRestoreMyHeaderItem As ToolStripMenuItem = New ToolStripMenuItem
	Private WithEvents _cmnuRestoreMyHeaderAutoSize As ToolStripMenuItem = New ToolStripMenuItem
	Private WithEvents _cmnuRestoreMyHeaderSingleItem As ToolStripMenuItem = New ToolStripMenuItem
	Private WithEvents _cmnuRestoreMyHeaderAdvanced As ToolStripMenuItem = New ToolStripMenuItem
	Private WithEvents _cmnuExportToExcel As ToolStripMenuItem = New ToolStripMenuItem
	Private WithEvents _cmnuExportToText As ToolStripMenuItem = New ToolStripMenuItem
	Private WithEvents _cmnuRemoveOrder As ToolStripMenuItem = New ToolStripMenuItem
	''' <summary>
	''' Not in any menu until ActionReload is given a value.
	''' </summary>
	Private WithEvents _cmnuReload As ToolStripMenuItem = New ToolStripMenuItem
	Private _ToolStripSepRemoveOrder As ToolStripSeparator = New ToolStripSeparator
	Private _ToolStripSep1 As ToolStripSeparator = New ToolStripSeparator
	Private _ToolStripSep2 As ToolStripSeparator = New ToolStripSeparator
	Private WithEvents _cmnuDeleteContext As ContextMenuStrip = New ContextMenuStrip
	Private WithEvents _cmnuDeleteItem As ToolStripMenuItem = New ToolStripMenuItem

	''' <summary>
	''' _REORDER is both the drag payload and the value that DragEnter and DragOver compare against.
	''' _DropIndicatorGraphics and _DropIndicatorRect keep the last indicator line so the next
	''' DragOver can paint over it. _RedrawCompleteLine is set by DrawItem for a selected row and
	''' consumed by the first DrawSubItem of that row.
	''' </summary>
	Private _REORDER As String = "", _DropIndicatorGraphics As Graphics = Nothing, _DropIndicatorRect As New Rectangle, _DropIndicatorAtBottom As Boolean = False, _RedrawCompleteLine As Boolean = False
	''' <summary>
	''' _UserActiv marks a mouse press or Space key since the last reported check change.
	''' _MemSortColumn remembers the last sorted column so inLoad can restore it.
	''' </summary>
	Private _Text As String, _TooltipTextText As String, _UserActiv As Boolean, _CancelMode As Boolean = False, _MemSortColumn As Integer
	''' <summary>
	''' While True, ItemSelected and ItemActivated are not raised; selection code sets it around
	''' moves made by program.
	''' </summary>
	Private _NoSelect As Boolean = False
	Private _ListViewHeader As CSListViewHeader
	Private _ShiftStatus As Boolean
	''' <summary>
	''' Index of the row the keyboard helpers move from; -1 means no row yet. It is updated by
	''' ItemSelectionChanged outside read-only mode and by AfterClearItems.
	''' </summary>
	Private _SelectedItem As Integer = -1
	Private _Components As System.ComponentModel.IContainer
	''' <summary>
	''' The header menu is filled in display order before LanguageMenu assigns the captions.
	''' Pre_SetImageList_SetCsStyle runs before SetCsStyle so the style pass works with the rescaled
	''' image list.
	''' </summary>
	Public Sub New()
		_cmnuRestoreMyHeaderContext.Items.Add(_cmnuRemoveOrder)
		_cmnuRestoreMyHeaderContext.Items.Add(_ToolStripSepRemoveOrder)
		_cmnuRestoreMyHeaderContext.Items.Add(_cmnuRestoreMyHeaderItem)
		_cmnuRestoreMyHeaderContext.Items.Add(_cmnuRestoreMyHeaderAutoSize)
		_cmnuRestoreMyHeaderContext.Items.Add(_cmnuRestoreMyHeaderSingleItem)
		_cmnuRestoreMyHeaderContext.Items.Add(_ToolStripSep1)
		_cmnuRestoreMyHeaderContext.Items.Add(_cmnuRestoreMyHeaderAdvanced)
		_cmnuRestoreMyHeaderContext.Items.Add(_ToolStripSep2)
		_cmnuRestoreMyHeaderContext.Items.Add(_cmnuExportToExcel)
		_cmnuRestoreMyHeaderContext.Items.Add(_cmnuExportToText)
		' Assigning a strip raises ContextMenuStripChanged, which stores it in _cmnuMyContext;
		' without a strip there would be no Opening event to turn into the header menu.
		ContextMenuStrip = New ContextMenuStrip
		' OwnerDraw must be on for the DrawItem, DrawSubItem and DrawColumnHeader handlers to be
		' called.
		Me.OwnerDraw = True
		DoubleBuffered = True
		LanguageMenu = JalraTor.Language.CSLanguageInit.CSlanguage.lsv_MenuHeader
		Pre_SetImageList_SetCsStyle()
		SetCsStyle()
	End Sub

	''' <summary>
	''' Disposes every owned menu and separator and sets each field to Nothing, which is what the
	''' IsNot Nothing checks in SetCsStyle and LostFocus rely on after disposal.
	''' </summary>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' The finalizer's call (disposing False) finds the items' fonts already gone.
		If disposing Then Items.Clear()
		If MeToolTip IsNot Nothing Then
			MeToolTip.Dispose()
			MeToolTip = Nothing
		End If
		If _cmnuMyContext IsNot Nothing Then
			_cmnuMyContext.Dispose()
			_cmnuMyContext = Nothing
		End If
		If _cmnuRestoreMyHeaderContext IsNot Nothing Then
			_cmnuRestoreMyHeaderContext.Dispose()
			_cmnuRestoreMyHeaderContext = Nothing
		End If
		If _cmnuRestoreMyHeaderItem IsNot Nothing Then
			_cmnuRestoreMyHeaderItem.Dispose()
			_cmnuRestoreMyHeaderItem = Nothing
		End If
		If _cmnuRestoreMyHeaderAutoSize IsNot Nothing Then
			_cmnuRestoreMyHeaderAutoSize.Dispose()
			_cmnuRestoreMyHeaderAutoSize = Nothing
		End If
		If _cmnuRestoreMyHeaderSingleItem IsNot Nothing Then
			_cmnuRestoreMyHeaderSingleItem.Dispose()
			_cmnuRestoreMyHeaderSingleItem = Nothing
		End If
		If _cmnuRestoreMyHeaderAdvanced IsNot Nothing Then
			_cmnuRestoreMyHeaderAdvanced.Dispose()
			_cmnuRestoreMyHeaderAdvanced = Nothing
		End If
		If _cmnuExportToExcel IsNot Nothing Then
			_cmnuExportToExcel.Dispose()
			_cmnuExportToExcel = Nothing
		End If
		If _cmnuExportToText IsNot Nothing Then
			_cmnuExportToText.Dispose()
			_cmnuExportToText = Nothing
		End If
		If _cmnuRemoveOrder IsNot Nothing Then
			_cmnuRemoveOrder.Dispose()
			_cmnuRemoveOrder = Nothing
		End If

		If _cmnuReload IsNot Nothing Then
			_cmnuReload.Dispose()
			_cmnuReload = Nothing
		End If
		If _ToolStripSepRemoveOrder IsNot Nothing Then
			_ToolStripSepRemoveOrder.Dispose()
			_ToolStripSepRemoveOrder = Nothing
		End If
		If _ToolStripSep1 IsNot Nothing Then
			_ToolStripSep1.Dispose()
			_ToolStripSep1 = Nothing
		End If
		If _ToolStripSep2 IsNot Nothing Then
			_ToolStripSep2.Dispose()
			_ToolStripSep2 = Nothing
		End If
		If _cmnuDeleteContext IsNot Nothing Then
			_cmnuDeleteContext.Dispose()
			_cmnuDeleteContext = Nothing
		End If
		If _cmnuDeleteItem IsNot Nothing Then
			_cmnuDeleteItem.Dispose()
			_cmnuDeleteItem = Nothing
		End If
		_REORDER = Nothing
		If _DropIndicatorGraphics IsNot Nothing Then
			_DropIndicatorGraphics.Dispose()
			_DropIndicatorGraphics = Nothing
		End If
		_DropIndicatorRect = Nothing
		_Text = Nothing
		_TooltipTextText = Nothing
		If _ListViewHeader IsNot Nothing Then
			_ListViewHeader = Nothing
		End If
		If _Language IsNot Nothing Then
			_Language = Nothing
		End If
		If _LanguageMenu IsNot Nothing Then
			_LanguageMenu = Nothing
		End If


		If HeaderListViewItem IsNot Nothing Then
			HeaderListViewItem = Nothing
		End If
		If FooterListViewItem IsNot Nothing Then
			FooterListViewItem = Nothing
		End If

		' The site container is disposed only on an explicit Dispose call, not from the finalizer
		' path.
		If disposing Then
			If Container IsNot Nothing Then
				Container.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)

	End Sub
#End Region

#Region "Properties"


	''' <summary>
	''' Checked in the Opening handler; when False, a right-click on the header opens the ordinary
	''' context menu.
	''' </summary>
	<Category("JalraTor"), Description("Gibt an, ob das Listview bei einem Rechtsklick im Header ein Kontextmenue zur Bearbeitung des Headers anzeigt.")>
	Public Property AllowRestoreHeaderContextMenue As Boolean = True

	<Category("JalraTor")>
	Public Property AllowCheckOnDoubleClick As Boolean = False

	''' <summary>
	''' Matched case-insensitively as a prefix; ? and _ stand for one character, * and % for any run
	''' of characters (see GetRegExPatternForCurrentSearchtext).
	''' </summary>
	<Category("JalraTor"), Description("Der in diesem Property hinterlegte Text wird als Suchergebnis farblich hervorgehoben")>
	Public Property SearchText As String = ""

	<Category("JalraTor")>
	Public Property AllowRowReorder As Boolean = False
	''' <summary>
	''' Copying happens when Ctrl is held while dropping; without it a drop is always a move.
	''' </summary>
	<Category("JalraTor"), Description("'TRUE' hat nur Auswirkung wenn 'AllowRowReorder'='TRUE'")>
	Public Property AllowRowCopy As Boolean = False
	Private _Language As JalraTor.Language.Text = Nothing

	''' <summary>
	''' Setting a non-null text object caches its Text (raised through SetHelpText on focus) and its
	''' tooltip; Nothing leaves the previous texts in place.
	''' </summary>
	<Category("JalraTor")>
	Public Property Language As JalraTor.Language.Text
		Get
			Return _Language
		End Get
		Set(ByVal value As JalraTor.Language.Text)
			_Language = value
			If _Language IsNot Nothing Then
				_Text = _Language.Text
				_TooltipTextText = _Language.TooltipText
				MeToolTip.SetToolTip(Me, _TooltipTextText)
			End If
		End Set
	End Property

	Private _LanguageMenu As JalraTor.Language.ListViewLanguage_MenuHeader = Nothing

	<Category("JalraTor")>
	Public Property LanguageMenu As JalraTor.Language.ListViewLanguage_MenuHeader
		Get
			Return _LanguageMenu
		End Get
		Set(ByVal value As JalraTor.Language.ListViewLanguage_MenuHeader)
			_LanguageMenu = value
			If _LanguageMenu IsNot Nothing Then
				_cmnuRemoveOrder.Text = _LanguageMenu.Header_RemoveOrder
				_cmnuRestoreMyHeaderItem.Text = _LanguageMenu.Header_RestoreStandard
				_cmnuRestoreMyHeaderAutoSize.Text = _LanguageMenu.Header_RestoreAutoSize
				_cmnuRestoreMyHeaderSingleItem.Text = _LanguageMenu.Header_RestoreSingleItem
				_cmnuRestoreMyHeaderAdvanced.Text = _LanguageMenu.Header_RestoreAdvanced
				_cmnuExportToExcel.Text = _LanguageMenu.Header_ExportToExcel
				_cmnuExportToText.Text = _LanguageMenu.Header_ExportToText
				_cmnuReload.Text = _LanguageMenu.Header_Reload
				_cmnuDeleteItem.Text = _LanguageMenu._Delete
			End If
		End Set
	End Property
	''' <summary>
	''' Once either export is switched on the separator stays visible: ExcelExportAllowed = True
	''' followed by ExcelExportAllowed = False hides the Excel entry but leaves the separator
	''' showing.
	''' </summary>
	Dim sepExport As Boolean = False
	<Category("JalraTor")>
	Public WriteOnly Property ExcelExportAllowed As Boolean
		Set(value As Boolean)
			_cmnuExportToExcel.Visible = value
			If value Then sepExport = True
			_ToolStripSep2.Visible = sepExport
		End Set
	End Property
	<Category("JalraTor")>
	Public WriteOnly Property TextExportAllowed As Boolean
		Set(value As Boolean)
			_cmnuExportToText.Visible = value
			If value Then sepExport = True
			_ToolStripSep2.Visible = sepExport
		End Set
	End Property

	Dim _OnlyOneCheck As Boolean = False
	<Category("JalraTor")>
	Public WriteOnly Property OnlyOneCheck As Boolean
		Set(ByVal value As Boolean)
			_OnlyOneCheck = value
		End Set
	End Property
	''' <summary>
	''' Set True before a bulk load and False after it. True removes the comparer and calls
	''' BeginUpdate so added rows are not sorted one by one; False installs a comparer for
	''' _MemSortColumn, which sorts the list once, then calls EndUpdate. With NoSort, neither
	''' BeginUpdate nor EndUpdate is called and only ColumnSort is reset.
	''' </summary>
	<Category("JalraTor")>
	Public WriteOnly Property inLoad As Boolean

		Set(value As Boolean)
			If value Then
				If NoSort = False Then
					BeginUpdate()
					ListViewItemSorter = Nothing
				Else
					ColumnSort = -1
				End If
			Else
				If NoSort = False Then
					ListViewItemSorter = New ListViewItemComparer(_MemSortColumn, SortAscending)
					EndUpdate()
				Else
					ColumnSort = -1
				End If
				Refresh()
				Update()
			End If
		End Set
	End Property

	Dim _NoItemSelectAtKeydown As Boolean = False
	<Category("JalraTor")>
	Public WriteOnly Property NoItemSelectAtKeydown As Boolean
		Set(ByVal value As Boolean)
			_NoItemSelectAtKeydown = value
		End Set
	End Property
	<Category("JalraTor")>
	Public Property NoSort As Boolean = False
	Dim _ColumnSort As Integer = -1
	<Category("JalraTor")>
	Public Property ColumnSort As Integer
		Get
			Return _ColumnSort
		End Get
		Set(ByVal value As Integer)
			If NoSort Then
				_ColumnSort = -1
			Else
				_ColumnSort = value
			End If
			fncColumnClick(ColumnSort)
		End Set
	End Property

	Dim _SortAscending As Boolean = True
	<Category("JalraTor")>
	Public Property SortAscending As Boolean
		Get
			Return _SortAscending
		End Get
		Set(ByVal value As Boolean)
			_SortAscending = value
			fncColumnClick(ColumnSort)
		End Set
	End Property
	<Category("JalraTor")>
	Public Property ListViewLockItem As Boolean = False

	Dim _CSReadOnly As Boolean = False
	<Category("JalraTor")>
	Public Property CSReadOnly As Boolean
		Get
			Return _CSReadOnly
		End Get
		Set(ByVal Value As Boolean)
			_CSReadOnly = Value
			If Value Then _UserActiv = False
			RaiseEvent CSReadOnlyChanged()
		End Set
	End Property
	Dim _NoChanges As Boolean = False
	''' <summary>
	''' fncColumnClick holds this True while it swaps the comparer and rewrites header texts.
	''' </summary>
	<Category("JalraTor")>
	Public Property NoChanges As Boolean
		Get
			Return _NoChanges
		End Get
		Set(ByVal Value As Boolean)
			_NoChanges = Value
		End Set
	End Property

	<Category("JalraTor")>
	Public Property HeaderListViewItem As ListViewItem = Nothing
	<Category("JalraTor")>
	Public Property FooterListViewItem As ListViewItem = Nothing
#End Region

	''' <summary>
	''' Centres Img on a larger transparent canvas instead of stretching it. This happens only when
	''' the target is at least as large on both axes and differs on one; in every other case Img
	''' itself is returned. A 16x16 image into 24x24 gets offset (4,4); into 25x24 the x offset is
	''' 9/2 = 4.5, which CInt rounds to 4.
	''' </summary>
	Private Function GetImage(ByVal TargetWidth As Integer, ByVal TargetHeight As Integer, ByVal Img As System.Drawing.Image) As System.Drawing.Image
		Dim tmpImage As System.Drawing.Image = Nothing
		If Img IsNot Nothing AndAlso TargetWidth >= Img.Width AndAlso TargetHeight >= Img.Height AndAlso Not (TargetWidth = Img.Width AndAlso TargetHeight = Img.Height) Then
			Using newIcon = New System.Drawing.Bitmap(TargetWidth, TargetHeight)
				Using canvas = Graphics.FromImage(newIcon)
					Dim x As Integer = CInt((TargetWidth - Img.Width) / 2)
					Dim y As Integer = CInt((TargetHeight - Img.Height) / 2)

					canvas.DrawImage(Img, x, y)
					canvas.Save()
				End Using

				' The padded bitmap is encoded as PNG and decoded into the returned image before
				' the Using block disposes newIcon.
				Using memory = New System.IO.MemoryStream()
					newIcon.Save(memory, System.Drawing.Imaging.ImageFormat.Png)
					tmpImage = System.Drawing.Image.FromStream(memory)
				End Using

			End Using
		Else
			If Img IsNot Nothing Then tmpImage = Img
		End If
		Return tmpImage
	End Function
	''' <summary>
	''' Enlarges the small image list by the scale factor without distorting its images. Setting
	''' ImageSize on a WinForms ImageList discards its images, so every image and key is captured
	''' first, each is padded by GetImage, and all are added back afterwards. A 16x16 list at factor
	''' 1.5 becomes 24x24 with each icon centred and a 4-pixel border.
	''' </summary>
	Public Sub Pre_SetImageList_SetCsStyle()

		If SmallImageList IsNot Nothing AndAlso SmallImageList.Images IsNot Nothing AndAlso SmallImageList.Images.Count <> 0 Then
			Dim tmpCsImageSize As New System.Drawing.Size(CInt(SmallImageList.ImageSize.Width * AutoScaleValue.Width), CInt(SmallImageList.ImageSize.Height * AutoScaleValue.Height))
			'neue SmallImageList ohne Verzerrungen erzeugen

			If SmallImageList IsNot Nothing AndAlso SmallImageList.Images.Count > 0 Then
				' The arrays are filled by image position, so a key and its image share the same
				' index when they are added back.
				Dim AllImages(0 To SmallImageList.Images.Count - 1) As System.Drawing.Image
				Dim AllImagesKeys(0 To SmallImageList.Images.Count - 1) As String
				If SmallImageList.Images.Keys Is Nothing Then
					AllImagesKeys = Nothing
				End If
				For i As Integer = 0 To SmallImageList.Images.Count - 1
					If SmallImageList.Images.Keys IsNot Nothing AndAlso SmallImageList.Images.Keys.Count <> 0 Then
						AllImagesKeys(i) = SmallImageList.Images.Keys(i)
					End If
					Dim tmpImage As System.Drawing.Image = Nothing
					tmpImage = GetImage(tmpCsImageSize.Width, tmpCsImageSize.Height, SmallImageList.Images(i))
					AllImages(i) = tmpImage
				Next
				' From here the list holds no images; the loop below is what restores them.
				SmallImageList.ImageSize = tmpCsImageSize
				For i As Integer = 0 To AllImages.Count() - 1
					If AllImagesKeys IsNot Nothing Then
						' Skips a key that is already present so two entries with the same key are
						' not both added.
						If Not SmallImageList.Images.ContainsKey(AllImagesKeys(i)) Then
							SmallImageList.Images.Add(AllImagesKeys(i), AllImages(i))
						End If
					Else
						SmallImageList.Images.Add(AllImages(i))
					End If
				Next
			End If
		End If


	End Sub
	''' <summary>
	''' Applies the read-only or enabled style with a font scaled by AutoScaleValue. It then sets
	''' the menu icons and tooltip colours and resets every item and subitem font to the control
	''' font. Menu and tooltip fields are checked for Nothing so the method can run around disposal.
	''' </summary>
	Public Sub SetCsStyle()
		If Not (IsDisposed OrElse Disposing) Then
			If _CSReadOnly Then
				Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.ListViewStyle.ListView_Disabled.Font, AutoScaleValue)
				BackColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.BackColor
				ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.ForeColor
				BorderStyle = CSGroundControlStyles.ListViewStyle.ListView_Disabled.BorderStyle
			Else
				Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.ListViewStyle.ListView_Enabled.Font, AutoScaleValue)
				BackColor = CSGroundControlStyles.ListViewStyle.ListView_Enabled.BackColor
				ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Enabled.ForeColor
				BorderStyle = CSGroundControlStyles.ListViewStyle.ListView_Enabled.BorderStyle
			End If

			If _cmnuRestoreMyHeaderItem IsNot Nothing Then _cmnuRestoreMyHeaderItem.Image = CSGroundControlStyles.ListViewStyle.img_ContextMenu_SetListViewHeaderDefault
			If _cmnuExportToExcel IsNot Nothing Then _cmnuExportToExcel.Image = JalraTor.Style.StyleSheetOptions.CSStyle.img_File_Excel
			If _cmnuExportToText IsNot Nothing Then _cmnuExportToText.Image = JalraTor.Style.StyleSheetOptions.CSStyle.img_File_Text
			If _cmnuReload IsNot Nothing Then _cmnuReload.Image = JalraTor.Style.StyleSheetOptions.CSStyle.Img_Notification_Overlay_Refresh

			If MeToolTip IsNot Nothing Then MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
			If MeToolTip IsNot Nothing Then MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
			If MeToolTip IsNot Nothing Then MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon


			' Bold is kept per item and subitem: a bold item gets a bold copy of the control font,
			' any other item gets the control font itself. If the control font is already bold,
			' every item gets it unchanged.
			If Items IsNot Nothing AndAlso Items.Count > 0 Then
				For Each oLI In Items
					Dim BoldFont As Boolean = False
					If oLI.Font IsNot Nothing Then BoldFont = oLI.Font.Bold
					If BoldFont AndAlso Font IsNot Nothing AndAlso Not Font.Bold Then
						oLI.Font = New System.Drawing.Font(Font, FontStyle.Bold)
					Else
						oLI.Font = Font
					End If
					If oLI.SubItems IsNot Nothing AndAlso oLI.SubItems.Count > 0 Then
						For Each oSubLI As ListViewItem.ListViewSubItem In oLI.SubItems
							Dim boldSp = False
							If oSubLI.Font IsNot Nothing Then boldSp = oSubLI.Font.Bold
							If boldSp AndAlso Font IsNot Nothing AndAlso Not Font.Bold Then
								oSubLI.Font = New System.Drawing.Font(Font, FontStyle.Bold)
							Else
								oSubLI.Font = Font
							End If
						Next
					End If
				Next
			End If
		End If
	End Sub
	''' <summary>
	''' Same effect as the Language setter for callers that hold plain strings.
	''' </summary>
	Public Sub SetLanguage(ByVal strTranslationNormal As String, ByVal strTranslationToolTipNormal As String)
		_Text = strTranslationNormal
		_TooltipTextText = strTranslationToolTipNormal
		MeToolTip.SetToolTip(Me, _TooltipTextText)
	End Sub
	''' <summary>
	''' Selects and scrolls to _SelectedItem when it is inside 0..Count-1. Other selected rows are
	''' cleared only while Shift is held; exceptions are swallowed.
	''' </summary>
	Public Sub fncSelectItem()
		Try
			If ((Not (IsDisposed OrElse Disposing)) AndAlso Items.Count > 0) And (Items.Count > _SelectedItem) And (_SelectedItem >= 0) Then
				If _ShiftStatus Then SelectedItems.Clear()
				Items(_SelectedItem).Selected = True
				Items(_SelectedItem).EnsureVisible()
			End If
		Catch ex As Exception
		End Try
	End Sub
	Public Sub fncSelectNextItem()
		Try
			If (Not (IsDisposed OrElse Disposing)) AndAlso Items.Count > 0 Then
				' Only an index beyond Count is pulled back to the last row; an index equal to
				' Count goes on to the wrap below.
				_SelectedItem = If(Items.Count < _SelectedItem, Items.Count - 1, _SelectedItem)
				If Not _ShiftStatus Then SelectedItems.Clear()
				' Wraps at the end: with 5 rows and _SelectedItem 4, the check 5 > 5 fails and row
				' 0 is selected. With _SelectedItem -1, row 0 is selected.
				If Items.Count > _SelectedItem + 1 Then
					Items(_SelectedItem + 1).Selected = True
				Else
					Items(0).Selected = True
				End If
				If SelectedItems.Count > 0 Then
					SelectedItems(0).EnsureVisible()
				End If
			End If
		Catch ex As Exception
		End Try
	End Sub
	Public Sub fncSelectPreviousItem()
		Try
			If (Not (IsDisposed OrElse Disposing)) AndAlso Items.Count > 0 Then
				' An index beyond Count is treated as 0, which makes the wrap below pick the last
				' row.
				_SelectedItem = If(Items.Count < _SelectedItem, 0, _SelectedItem)
				If Not _ShiftStatus Then SelectedItems.Clear()
				' Wraps at the start: _SelectedItem 0 or -1 selects the last row.
				If _SelectedItem > 0 Then
					Items(_SelectedItem - 1).Selected = True
				Else
					Items(Items.Count - 1).Selected = True
				End If
				If SelectedItems.Count > 0 Then
					SelectedItems(0).EnsureVisible()
				End If
			End If
		Catch ex As Exception
		End Try
	End Sub
	Public Sub fncSelectNextPage()
		Try
			If (Not (IsDisposed OrElse Disposing)) AndAlso Items.Count > 0 Then
				Dim rItem = GetItemRect(0)
				' Rows per page are the control height divided by the first row's height, minus
				' one, truncated: height 200 with 17-pixel rows gives 11.76 - 1, so 10. Existing
				' selection is not cleared here.
				Dim itemOnPage = CInt(Fix(((Height) / rItem.Height) - 1))

				If Items.Count > _SelectedItem + itemOnPage Then
					Items(_SelectedItem + itemOnPage).Selected = True
				Else
					Items(Items.Count - 1).Selected = True
				End If
				If SelectedItems.Count > 0 Then
					SelectedItems(0).EnsureVisible()
				End If
			End If
		Catch ex As Exception
		End Try
	End Sub
	Public Sub fncSelectPreviousPage()
		Try
			If (Not (IsDisposed OrElse Disposing)) AndAlso Items.Count > 0 Then

				Dim rItem = GetItemRect(0)
				Dim itemOnPage = CInt(Fix(((Height) / rItem.Height) - 1))

				' Steps back a page or stops at the first row: from 12 with 10 rows per page it
				' selects row 2, from 10 it selects row 0.
				If _SelectedItem - itemOnPage > 0 Then
					Items(_SelectedItem - itemOnPage).Selected = True
				Else
					Items(0).Selected = True
				End If
				If SelectedItems.Count > 0 Then
					SelectedItems(0).EnsureVisible()
				End If
			End If
		Catch ex As Exception
		End Try
	End Sub
	Public Sub fncSelectLastItem()
		Try
			If (Not (IsDisposed OrElse Disposing)) AndAlso Items.Count > 0 Then
				Items(Items.Count - 1).Selected = True
				Items(Items.Count - 1).EnsureVisible()
			End If
		Catch ex As Exception
		End Try
	End Sub
	Public Sub fncSelectFirstItem()
		Try
			If (Not (IsDisposed OrElse Disposing)) AndAlso Items.Count > 0 Then
				Items(0).Selected = True
				Items(0).EnsureVisible()
			End If
		Catch ex As Exception
		End Try
	End Sub
	''' <summary>
	''' A column index of 0 or more installs a new comparer, and assigning ListViewItemSorter sorts
	''' the list immediately. Each header then loses any "&gt; " or "&lt; " marker. A negative index
	''' only removes the comparer, so rows keep their current order.
	''' </summary>
	Private Sub fncColumnClick(ByVal tmpColumnClick As Integer)
		If Not NoSort Then
			If tmpColumnClick >= 0 Then
				_MemSortColumn = tmpColumnClick
				NoChanges = True
				ListViewItemSorter = New ListViewItemComparer(tmpColumnClick, SortAscending)
				For ColumnIndex As Integer = 0 To Columns.Count - 1
					setColumnText(ColumnIndex)
				Next
				NoChanges = False
			Else
				NoChanges = True
				ListViewItemSorter = Nothing
				NoChanges = False
			End If
		End If
	End Sub
	''' <summary>
	''' Both the pattern and the text are lower-cased, and the pattern is anchored with ^, so only a
	''' prefix counts: SearchText "ab*" gives "^ab.*", which matches "Abcd".
	''' </summary>
	Private Function SubitemContainsSearchtext(ByRef subitem As ListViewItem.ListViewSubItem) As Boolean
		If SearchText <> "" Then
			Dim reg = New Regex(GetRegExPatternForCurrentSearchtext(SearchText.ToLower))
			Dim matches = reg.Matches(subitem.Text.ToLower)
			Return matches.Count > 0
		Else
			Return False
		End If
	End Function
	Private Function GetRegExPatternForCurrentSearchtext(ByVal CurrentSearchText As String) As String
		' Backslash is doubled first; ? and _ become one-character wildcards, * and % become ".*",
		' and ( ) [ ] | $ + become "." so each matches any single character. "a_b%" turns into
		' "^a.b.*".
		Return "^" & CurrentSearchText.Replace("\", "\\").Replace("?", ".").Replace("_", ".").Replace("*", ".*").Replace("%", ".*").Replace("(", ".").Replace(")", ".").Replace("[", ".").Replace("]", ".").Replace("|", ".").Replace("$", ".").Replace("+", ".")
	End Function
	Protected Overrides Sub OnInvalidated(ByVal e As System.Windows.Forms.InvalidateEventArgs)
		MyBase.OnInvalidated(e)
		' In Details view, a fresh CSListViewHeader hooks the header window on each invalidation
		' after the previous one releases it; other views drop the hook, since they show no
		' header.
		If View = View.Details Then
			If _ListViewHeader IsNot Nothing Then
				_ListViewHeader.ReleaseHandle()
			End If
			_ListViewHeader = New CSListViewHeader(Me)
		Else
			If _ListViewHeader IsNot Nothing Then
				_ListViewHeader.ReleaseHandle()
				_ListViewHeader = Nothing
			End If
		End If
	End Sub
	''' <summary>
	''' Repaints fully because owner-drawn rows and the header filler depend on the current width.
	''' </summary>
	Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
		MyBase.OnResize(e)
		Refresh()
	End Sub
	''' <summary>
	''' The reorder event comes before the list view applies the change. The moved column is given
	''' its new DisplayIndex just while AfterColumnReordered handlers run, so they see the final
	''' order. It is then put back so the list view's own reorder starts from the original position.
	''' </summary>
	Protected Overrides Sub OnColumnReordered(ByVal e As System.Windows.Forms.ColumnReorderedEventArgs)
		MyBase.OnColumnReordered(e)

		Dim tmpDisplayIndex As Integer = Columns.Item(e.Header.Index).DisplayIndex
		Columns.Item(e.Header.Index).DisplayIndex = e.NewDisplayIndex
		RaiseEvent AfterColumnReordered()
		Columns.Item(e.Header.Index).DisplayIndex = tmpDisplayIndex
	End Sub
	Protected Overrides Sub OnItemDrag(ByVal e As System.Windows.Forms.ItemDragEventArgs)
		MyBase.OnItemDrag(e)
		If (AllowRowReorder Or AllowRowCopy) Then
			If (AllowRowReorder Or AllowRowCopy) = False Then Return
			If CSReadOnly Then Return
			' Clearing the sort first keeps the comparer from moving the inserted rows away from
			' the drop position.
			ColumnSort = -1
			' Both effects are offered; DragEnter and DragOver pick one from the keys held.
			Me.DoDragDrop(_REORDER, DragDropEffects.Move Or DragDropEffects.Copy)
		End If
	End Sub
	Protected Overrides Sub OnDragEnter(ByVal e As System.Windows.Forms.DragEventArgs)
		MyBase.OnDragEnter(e)
		If (AllowRowReorder Or AllowRowCopy) Then
			' The payload travels as a string, so anything without text data is ignored.
			If Not e.Data.GetDataPresent(DataFormats.Text) Then Exit Sub
			Dim dataStr As String = CStr(e.Data.GetData(_REORDER.GetType()))
			If (dataStr.CompareTo(_REORDER) = 0) Then
				' KeyState 9 is the left button (1) plus Ctrl (8); that requests a copy, which
				' falls back to a move when AllowRowCopy is off.
				If e.KeyState = 9 Then
					If AllowRowCopy Then
						e.Effect = DragDropEffects.Copy
					Else
						e.Effect = DragDropEffects.Move
					End If
				Else
					e.Effect = DragDropEffects.Move
				End If
			Else
			End If
		End If
	End Sub
	Protected Overrides Sub OnDragOver(ByVal e As System.Windows.Forms.DragEventArgs)
		MyBase.OnDragOver(e)
		If (AllowRowReorder Or AllowRowCopy) Then
			If Not e.Data.GetDataPresent(DataFormats.Text) Then Exit Sub

			Dim pointDragPos = PointToClient(New Point(e.X, e.Y))

			Dim item As ListViewItem = GetItemAt(pointDragPos.X, pointDragPos.Y)
			If item Is Nothing Then
				e.Effect = DragDropEffects.None
				Exit Sub
			End If
			' The previous indicator line is painted over in BackColor and its Graphics disposed
			' before a new one is drawn, so only one line is visible at a time.
			If _DropIndicatorGraphics IsNot Nothing Then
				If _DropIndicatorAtBottom Then
					_DropIndicatorGraphics.DrawRectangle(New Pen(BackColor), New Rectangle(_DropIndicatorRect.Left, _DropIndicatorRect.Bottom - 1, _DropIndicatorRect.Width, 1))
				Else
					_DropIndicatorGraphics.DrawRectangle(New Pen(BackColor), New Rectangle(_DropIndicatorRect.Left, _DropIndicatorRect.Top, _DropIndicatorRect.Width, 1))
				End If
				_DropIndicatorGraphics.Dispose()
				_DropIndicatorGraphics = Nothing
			End If
			' The line goes under the target when dragging down (first selected index below the
			' target) and over it when dragging up. Dropping onto the first selected row itself
			' shows a line only while Ctrl is held for a copy.
			If SelectedIndices.Count > 0 Then
				Select Case SelectedIndices(0)
					Case Is < item.Index 'True
						_DropIndicatorAtBottom = True
						_DropIndicatorGraphics = CreateGraphics()
						_DropIndicatorRect = GetItemRect(item.Index)
						_DropIndicatorGraphics.DrawRectangle(Pens.LightGray, New Rectangle(_DropIndicatorRect.Left, _DropIndicatorRect.Bottom - 1, _DropIndicatorRect.Width, 1))
					Case Is > item.Index 'False
						_DropIndicatorAtBottom = False
						_DropIndicatorGraphics = CreateGraphics()
						_DropIndicatorRect = GetItemRect(item.Index)
						_DropIndicatorGraphics.DrawRectangle(Pens.LightGray, New Rectangle(_DropIndicatorRect.Left, _DropIndicatorRect.Top, _DropIndicatorRect.Width, 1))
					Case Is = item.Index And (e.KeyState = 9)
						_DropIndicatorAtBottom = False
						_DropIndicatorGraphics = CreateGraphics()
						_DropIndicatorRect = GetItemRect(item.Index)
						_DropIndicatorGraphics.DrawRectangle(Pens.LightGray, New Rectangle(_DropIndicatorRect.Left, _DropIndicatorRect.Bottom - 1, _DropIndicatorRect.Width, 1))
				End Select
			End If
			' Dropping onto any selected row is refused unless Ctrl is held, because moving rows
			' onto themselves changes nothing.
			For Each oLI As ListViewItem In SelectedItems
				If oLI.Index = item.Index And Not e.KeyState = 9 Then
					e.Effect = DragDropEffects.None
					item.EnsureVisible()
					Exit Sub
				End If
			Next

			' The parent may veto the target row through AllowDragItemToItem before an effect is
			' chosen.
			Dim ParentAllowMove As Boolean = True
			RaiseEvent AllowDragItemToItem(item, SelectedItems.OfType(Of ListViewItem).ToArray, ParentAllowMove)

			If Not ParentAllowMove Then
				e.Effect = DragDropEffects.None

				Exit Sub
			End If

			' Repeats the DragEnter choice on every move, since Ctrl can be pressed or released
			' during the drag.
			Dim dataStr As String = CStr(e.Data.GetData(_REORDER.GetType()))
			If (dataStr.CompareTo(_REORDER) = 0) Then
				If e.KeyState = 9 Then
					If AllowRowCopy Then
						e.Effect = DragDropEffects.Copy
					Else
						e.Effect = DragDropEffects.Move
					End If
				Else
					e.Effect = DragDropEffects.Move
				End If
				item.EnsureVisible()

			Else
				e.Effect = DragDropEffects.None
			End If
		End If
	End Sub
	''' <summary>
	''' Clones of the selected rows are inserted at the target, then the originals are removed for a
	''' move or kept for a copy.
	''' </summary>
	Protected Overrides Sub OnDragDrop(ByVal e As System.Windows.Forms.DragEventArgs)
		MyBase.OnDragDrop(e)
		If (AllowRowReorder Or AllowRowCopy) Then
			If SelectedItems.Count = 0 Then Exit Sub
			Dim pointDragPos = PointToClient(New Point(e.X, e.Y))

			Dim item As ListViewItem = GetItemAt(pointDragPos.X, pointDragPos.Y)
			If item Is Nothing Then Exit Sub
			Dim index As Integer = item.Index

			' Dropping below the selection inserts after the target. Item 2 dropped on item 5
			' inserts at 6, and after the original at 2 is removed the clone ends up at 5.
			' Dropping upward, item 5 onto 2 inserts at 2 and the original, now at 6, is removed.
			If (index > SelectedItems(0).Index) Then
				index += 1
			End If

			Dim InsertItems As ArrayList = New ArrayList(SelectedItems.Count)
			Dim rItem As ListViewItem

			For Each rItem In SelectedItems
				InsertItems.Add(rItem.Clone)
			Next

			' Inserting from last to first at the same index leaves the clones in their original
			' relative order.
			For insertionIndex As Integer = InsertItems.Count - 1 To 0 Step -1
				Dim lvi As ListViewItem = CType(InsertItems(insertionIndex), ListViewItem)
				Items.Insert(index, lvi)
				' A clone takes over the selection of its original under Mono; only the originals stay selected.
				lvi.Selected = False
			Next

			' At drop time the mouse button is already up, so KeyState 8 is Ctrl alone and marks a
			' copy.
			If e.KeyState = 8 And AllowRowCopy Then
				Dim zeile As Long = -1
				' The array has one slot per selected row; each original gets a regular, scaled
				' style font before it is passed to the copy events.
				Dim CpItems = New ListViewItem(SelectedItems.Count - 1) {}

				For Each rItem In SelectedItems
					zeile += 1
					CpItems(zeile) = rItem
					Dim tmpfont As Font = New System.Drawing.Font(CSGroundControlStyles.ListViewStyle.ListView_Enabled.Font, FontStyle.Regular)
					CpItems(zeile).Font = JalraTor.Forms.Form.CSForm.GetScaleFont(tmpfont, AutoScaleValue)
				Next

				RaiseEvent CopyItem(CpItems)
				RaiseEvent CopyItemToItem(item, CpItems)
			Else
				' Only the originals are still selected, so this removes exactly the rows that
				' were moved.
				For Each rItem In SelectedItems
					Items.Remove(rItem)
				Next
				RaiseEvent MoveItem(InsertItems.OfType(Of ListViewItem).ToArray)
				RaiseEvent MoveItemToItem(item, InsertItems.OfType(Of ListViewItem).ToArray)
			End If
		End If
	End Sub

	''' <summary>
	''' Outside read-only mode, focus publishes the help text and switches to the focused colours;
	''' read-only keeps the disabled colours.
	''' </summary>
	Private Sub Me_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
		If Not _CSReadOnly Then
			RaiseEvent SetHelpText(_Text)
			BackColor = CSGroundControlStyles.ListViewStyle.ListView_Focused.BackColor
			ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Focused.ForeColor
		Else
			BackColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.BackColor
			ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.ForeColor
		End If
	End Sub

	Private Sub Me_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
		If Not _CSReadOnly Then
			BackColor = CSGroundControlStyles.ListViewStyle.ListView_Enabled.BackColor
			ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Enabled.ForeColor
		Else
			BackColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.BackColor
			ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.ForeColor
		End If
		' The tooltip text is set again and the tooltip hidden so it does not stay on screen after
		' focus leaves.
		If MeToolTip IsNot Nothing Then
			MeToolTip.SetToolTip(Me, _TooltipTextText)
			MeToolTip.Hide(Me)
		End If
	End Sub
	Private Sub Me_ReadOnlyChanged() Handles Me.CSReadOnlyChanged
		If _CSReadOnly Then
			RaiseEvent SetHelpText("")
			BackColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.BackColor
			ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Disabled.ForeColor
		Else
			RaiseEvent SetHelpText(_Text)
			BackColor = CSGroundControlStyles.ListViewStyle.ListView_Enabled.BackColor
			ForeColor = CSGroundControlStyles.ListViewStyle.ListView_Enabled.ForeColor
		End If
	End Sub
	''' <summary>
	''' Clicking the sorted column flips the direction, and clicking another column keeps the
	''' current direction. The SortAscending setter already re-sorts, and setting ColumnSort then
	''' sorts a second time with the same settings.
	''' </summary>
	Private Sub Me_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles Me.ColumnClick
		If Not NoSort Then
			If ColumnSort = e.Column Then
				SortAscending = Not SortAscending
			End If
			ColumnSort = e.Column
		End If
	End Sub
	Private Sub Me_ItemSelectionChanged(sender As Object, e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles Me.ItemSelectionChanged
		Try
			' In read-only mode a change that moves the selection away from _SelectedItem is
			' undone by reselecting that row; it also applies to newly selected rows when
			' ListViewLockItem is set. Nothing is raised to listeners in this mode.
			If _CSReadOnly Then
				If (_SelectedItem >= 0) And (_SelectedItem < Items.Count) Then
					If e.IsSelected = False Or ListViewLockItem Then
						If Not e.Item.Index = _SelectedItem Then
							SelectedItems.Clear()
							Items(_SelectedItem).Selected = True
							Items(_SelectedItem).EnsureVisible()
						End If
					End If
				End If
			Else
				' Only selections move the cursor, so deselection events for the old row leave
				' _SelectedItem on the new one.
				If e.IsSelected Then _SelectedItem = e.Item.Index
				If Not _NoSelect Then
					RaiseEvent ItemSelected(sender, e)
				End If
			End If
		Catch ex As Exception
		End Try
	End Sub
	Private Sub Me_ItemActivate(sender As Object, e As System.EventArgs) Handles Me.ItemActivate
		If Not _NoSelect Then
			RaiseEvent ItemActivated(sender, e)
		End If
	End Sub
	Private Sub Me_ItemCheck(sender As Object, e As System.Windows.Forms.ItemCheckEventArgs) Handles Me.ItemCheck
		If _CSReadOnly And Not _UserActiv Then
			If e.NewValue = CheckState.Checked Then
				e.NewValue = CheckState.Checked
			Else
				e.NewValue = CheckState.Unchecked
			End If
		ElseIf _CSReadOnly Then
			' Read-only after a mouse press or Space: the check box keeps its current value.
			e.NewValue = e.CurrentValue
		Else
			' Marks the coming ItemChecked as caused by an editable check so Me_ItemChecked may
			' report it.
			_isUserChecked = True
			' Unchecking the other items happens before the new check is applied, so at most one
			' item ends up checked.
			If _OnlyOneCheck Then
				If e.NewValue = CheckState.Checked Then
					For Each oLI As ListViewItem In CheckedItems
						oLI.Checked = False
					Next
				End If
			End If
		End If
	End Sub
	''' <summary>
	''' Records whether the latest left-button press was a double click, so Me_ItemChecked can undo
	''' the check toggle that a double click causes.
	''' </summary>
	Protected Overrides Sub WndProc(ByRef m As Message)
		'Windows Message
		If m.Msg = &H203 Then 'WM_LBUTTONDBLCLK
			_DblClick = True
		ElseIf m.Msg = &H201 Then 'WM_LBUTTONDOWN
			_DblClick = False
		End If
		MyBase.WndProc(m)
	End Sub
	''' <summary>
	''' Both flags must be True for a check change to be reported; Me_ItemChecked clears them on the
	''' first report.
	''' </summary>
	Dim _isUserChecked As Boolean = False
	Dim _DblClick As Boolean = False
	Private Sub Me_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles Me.ItemChecked
		' Clearing both flags before anything else means the reversal below, which raises
		' ItemChecked again, is not reported a second time.
		If _UserActiv And _isUserChecked Then
			_isUserChecked = False
			_UserActiv = False

			RaiseEvent UserCheckedChange(sender, e.Item.Checked)
			' With AllowCheckOnDoubleClick off, a double click puts the check back to its earlier
			' state; otherwise UserCheckedChange_2 reports the item.
			If Not AllowCheckOnDoubleClick Then
				If View = System.Windows.Forms.View.Details AndAlso CheckBoxes Then
					If Not _DblClick Then
						RaiseEvent UserCheckedChange_2(sender, e.Item)
					Else
						e.Item.Checked = Not e.Item.Checked
						_DblClick = False
					End If
				End If
			End If
		End If
	End Sub
	Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		If Not _CSReadOnly Then
			' Shift state is tracked here and cleared in KeyUp; fncSelectItem and the
			' next/previous helpers read it to decide whether to keep the existing selection.
			If e.KeyCode = Keys.ShiftKey Then _ShiftStatus = True
			Select Case e.KeyCode
				Case Keys.A
					If Not _CSReadOnly And MultiSelect Then
						If e.Control Then
							For Each oLI As ListViewItem In Items
								oLI.Selected = True
							Next
						End If
					End If
				' Enter with nothing selected moves focus to the next control.
				Case Keys.Return
					If SelectedItems.Count <= 0 Then
						SendKeys.SendWait("{TAB}")
					End If
				' Up on the first row (or with no cursor) moves focus back with Shift+Tab;
				' otherwise the cursor steps up and ItemActivate is raised, silenced when
				' NoItemSelectAtKeydown is set.
				Case Keys.Up
					If _SelectedItem <= 0 Then
						SendKeys.SendWait("+{TAB}")
					Else
						_NoSelect = _NoItemSelectAtKeydown
						fncSelectPreviousItem()
						OnItemActivate(e)
						_NoSelect = False
					End If
				Case Keys.Down
					' Down on the last row moves focus on with Tab.
					If _SelectedItem = Items.Count - 1 Then
						SendKeys.SendWait("{TAB}")
					Else
						_NoSelect = _NoItemSelectAtKeydown
						fncSelectNextItem()
						OnItemActivate(e)
						_NoSelect = False
					End If
				Case Keys.Escape
					' Escape clears the whole selection only while Shift is held.
					If _ShiftStatus Then
						For ItemIndex As Integer = 0 To Items.Count - 1
							Items(ItemIndex).Selected = False
						Next
					End If
				Case Keys.Space
					' Space toggles the check box, so it counts as user activity for Me_ItemCheck
					' and Me_ItemChecked.
					_UserActiv = True
				Case Keys.Delete
					If SelectedItems.Count > 0 Then
						RaiseEvent SendDelete(Me)
					End If
			End Select
		End If
	End Sub
	Private Sub Me_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
		If Not _CSReadOnly Then
			Select Case e.KeyCode
				Case Keys.ShiftKey
					_ShiftStatus = False
			End Select
		End If
	End Sub
	Private Sub Me_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
		' Any mouse press marks the next check change as made by the user.
		_UserActiv = True
	End Sub
	Private Sub Me_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
	End Sub

	Private Sub Me_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawListViewItemEventArgs) Handles Me.DrawItem
		If e.Item.Selected Then
			' In Details view the text is painted by DrawSubItem; this flag tells its first call
			' for the row to paint every cell at once.
			_RedrawCompleteLine = True
			Using selBrush As New Drawing2D.LinearGradientBrush(e.Bounds, CSGroundControlStyles.ListViewStyle.ListView_SelectedItem_BackgroundColor1, CSGroundControlStyles.ListViewStyle.ListView_SelectedItem_BackgroundColor2, Drawing2D.LinearGradientMode.Vertical)
				e.Graphics.FillRectangle(selBrush, e.Bounds)
			End Using
			' Views other than Details get no DrawSubItem calls, so check box, icon, search
			' highlight and bold text are drawn here.
			If Not View = View.Details Then
				Dim tmpBounds = e.Bounds
				Dim StartWidth = 4 'DefMargin!
				' Centres the text vertically: bounds 20 high with a 13.6-pixel font give 10 - 6.8
				' = 3.2, so 3.
				Dim StartHeight As Integer = CInt((tmpBounds.Height / 2) - (e.Item.Font.GetHeight / 2))
				Dim IconStart = 4 'DefMargin!

				If CheckBoxes Then
					Dim CheckBoxSize = 14 '(14 x 14) Standard CheckBoxSize!
					Dim CheckBoxHeight As Integer = CInt((tmpBounds.Height / 2) - (CheckBoxSize / 2))
					Dim ElementSeperation As Integer = 4 '4px zwischen Icon und Text

					CheckBoxRenderer.DrawCheckBox(e.Graphics, New Point(tmpBounds.X + ElementSeperation, tmpBounds.Y + CheckBoxHeight), If(e.Item.Checked, CheckBoxState.CheckedNormal, CheckBoxState.UncheckedNormal))
					' A 14-pixel check box plus 4 pixels spacing shifts both icon and text 18
					' pixels right.
					IconStart += CheckBoxSize + ElementSeperation
					StartWidth += CheckBoxSize + ElementSeperation

				End If


				If SmallImageList IsNot Nothing And e.Item.ImageIndex > -1 Then
					Dim IconHeight As Integer = CInt((tmpBounds.Height / 2) - (SmallImageList.ImageSize.Height / 2))
					If tmpBounds.Width > 0 And tmpBounds.Height > 0 Then
						e.Graphics.DrawImage(SmallImageList.Images(e.Item.ImageIndex), tmpBounds.X + IconStart, tmpBounds.Y + IconHeight, SmallImageList.ImageSize.Width, SmallImageList.ImageSize.Height)
					End If
					StartWidth += SmallImageList.ImageSize.Width
				ElseIf SmallImageList IsNot Nothing And Not e.Item.ImageKey = "" Then
					Dim IconHeight As Integer = CInt((tmpBounds.Height / 2) - (SmallImageList.ImageSize.Height / 2))
					If tmpBounds.Width > 0 And tmpBounds.Height > 0 Then
						e.Graphics.DrawImage(SmallImageList.Images(e.Item.ImageKey), tmpBounds.X + IconStart, tmpBounds.Y + IconHeight, SmallImageList.ImageSize.Width, SmallImageList.ImageSize.Height)
					End If
					StartWidth += SmallImageList.ImageSize.Width
				End If
				If SearchText <> "" Then
					Dim reg = New Regex(GetRegExPatternForCurrentSearchtext(SearchText.ToLower))
					For Each searchMatch As Match In reg.Matches(e.Item.Text().ToLower)
						Using tmpFont As New Font(e.Item.Font, e.Item.Font.Style), hitBrush As New SolidBrush(CSGroundControlStyles.ListViewStyle.ListViewItem_Hit_SelectedBackcolor)
							Dim beforeMatch = e.Graphics.MeasureString(e.Item.Text.Substring(0, searchMatch.Index), tmpFont)
							Dim matchBounds = e.Graphics.MeasureString(e.Item.Text.Substring(searchMatch.Index, searchMatch.Length), tmpFont)
							' The anchored pattern yields at most one match, at index 0. The
							' highlight starts after the margin, check box and icon, plus the
							' width of any text before the match.
							e.Graphics.FillRectangle(hitBrush, New Rectangle(CInt(tmpBounds.X + StartWidth + beforeMatch.Width), tmpBounds.Y + 1, CInt(matchBounds.Width), tmpBounds.Height - 2))
						End Using
					Next
				End If

				If tmpBounds.Width > 0 And tmpBounds.Height > 0 Then
					Dim tmpFontColor As System.Drawing.Color = CSGroundControlStyles.ListViewStyle.ListView_SelectedItem_ForeColor

					' A row in the warning colour keeps that colour when selected; all others use
					' the selected-row fore colour.
					If e.Item.ForeColor = JalraTor.Style.StyleSheetOptions.CSStyle.GlobalForeColor_Warning Then
						tmpFontColor = e.Item.ForeColor
					End If
					Using boldFont As New Font(e.Item.Font, FontStyle.Bold), textBrush As New SolidBrush(tmpFontColor)
						' The text box is narrowed by the left offset on both sides and by the
						' vertical offset on top and bottom.
						DrawText(e.Graphics, e.Item.Text, boldFont, textBrush, tmpBounds.X + StartWidth, tmpBounds.Y + StartHeight, tmpBounds.Width - (StartWidth * 2), tmpBounds.Height - (StartHeight * 2), New StringFormat With {.Alignment = StringAlignment.Near
							  })
					End Using
				End If
			End If
		Else
			e.DrawDefault = True
		End If
	End Sub
	Private Sub Me_DrawSubItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawListViewSubItemEventArgs) Handles Me.DrawSubItem
		If e.Item.Selected Then
			' The first call for a selected row paints all its cells and clears the flag, so the
			' remaining calls for that row draw nothing.
			If _RedrawCompleteLine Then
				_RedrawCompleteLine = False
				For SubItemIndex As Integer = 0 To e.Item.SubItems.Count - 1
					' Subitems beyond the column count have no column to paint into and are
					' skipped.
					If SubItemIndex < Columns.Count Then
						Dim column = Columns(SubItemIndex)
						Dim subItem = e.Item.SubItems(SubItemIndex)
						' Subitem 0 reports the bounds of the whole row, so when column 0 has been
						' moved from the first position its cell rectangle comes from the header
						' instead.
						Dim subItemBounds = If(SubItemIndex = 0 And column.DisplayIndex > 0, GetSubItemZeroRect(e.ItemIndex), subItem.Bounds)

						Dim sf As New StringFormat
						Select Case column.TextAlign
							Case HorizontalAlignment.Left
								sf.Alignment = StringAlignment.Near
							Case HorizontalAlignment.Right
								sf.Alignment = StringAlignment.Far
							Case HorizontalAlignment.Center
								sf.Alignment = StringAlignment.Center
						End Select
						If subItemBounds.Width > 0 And subItemBounds.Height > 0 Then
							Using selBrush As New Drawing2D.LinearGradientBrush(subItemBounds, CSGroundControlStyles.ListViewStyle.ListView_SelectedItem_BackgroundColor1, CSGroundControlStyles.ListViewStyle.ListView_SelectedItem_BackgroundColor2, Drawing2D.LinearGradientMode.Vertical)
								e.Graphics.FillRectangle(selBrush, subItemBounds)
							End Using

							Dim StartWidth As Integer = 4 'DefMargin!
							Dim IconStart As Integer = 4 'DefMargin!

							If SubItemIndex = 0 And CheckBoxes Then
								' Check box size is scaled here, so the icon and text offsets grow
								' with the form: at factor 1.5 the check box is 21 wide and the
								' offset becomes 4 + 21 + 4 = 29.
								Dim CheckBoxSize = CInt(14 * AutoScaleValue.Width) '(14 x 14) Standard CheckBoxSize!
								Dim CheckBoxSizeHeight = CInt(14 * AutoScaleValue.Height) '(14 x 14) Standard CheckBoxSizeHeigth!
								Dim ElementSeperation As Integer = 4 '4px zwischen Icon und Text
								Dim CheckBoxHeight As Integer = CInt((subItemBounds.Height / 2) - (CheckBoxSizeHeight / 2))
								If VisualStyleRenderer.IsSupported Then CheckBoxRenderer.RenderMatchingApplicationState = False

								CheckBoxRenderer.DrawCheckBox(e.Graphics, New Point(subItemBounds.X + ElementSeperation, subItemBounds.Y + CheckBoxHeight), If(e.Item.Checked, CheckBoxState.CheckedNormal, CheckBoxState.UncheckedNormal))

								IconStart += CheckBoxSize + ElementSeperation
								StartWidth += CheckBoxSize + ElementSeperation
							End If

							If SubItemIndex = 0 And SmallImageList IsNot Nothing And e.Item.ImageIndex > -1 Then
								Dim IconHeight = CInt((subItemBounds.Height / 2) - (SmallImageList.ImageSize.Height / 2))
								If subItemBounds.Width > 0 And subItemBounds.Height > 0 Then
									e.Graphics.DrawImage(SmallImageList.Images(e.Item.ImageIndex), subItemBounds.X + IconStart, subItemBounds.Y + IconHeight, SmallImageList.ImageSize.Width, SmallImageList.ImageSize.Height)
								End If

								StartWidth += SmallImageList.ImageSize.Width
							ElseIf SubItemIndex = 0 And SmallImageList IsNot Nothing And Not e.Item.ImageKey = "" AndAlso SmallImageList.Images(e.Item.ImageKey) IsNot Nothing Then
								Dim IconHeight As Integer = CInt((subItemBounds.Height / 2) - (SmallImageList.ImageSize.Height / 2))
								If subItemBounds.Width > 0 And subItemBounds.Height > 0 Then
									e.Graphics.DrawImage(SmallImageList.Images(e.Item.ImageKey), subItemBounds.X + IconStart, subItemBounds.Y + IconHeight, SmallImageList.ImageSize.Width, SmallImageList.ImageSize.Height)
								End If
								StartWidth += SmallImageList.ImageSize.Width
							End If
							If SearchText <> "" Then
								Dim reg = New Regex(GetRegExPatternForCurrentSearchtext(SearchText.ToLower))
								For Each searchMatch As Match In reg.Matches(subItem.Text.ToLower())
									Using tmpFont As New Font(subItem.Font, subItem.Font.Style), hitBrush As New SolidBrush(CSGroundControlStyles.ListViewStyle.ListViewItem_Hit_SelectedBackcolor)
										Dim beforeMatch = e.Graphics.MeasureString(subItem.Text.Substring(0, searchMatch.Index), tmpFont)
										Dim matchBounds = e.Graphics.MeasureString(subItem.Text.Substring(searchMatch.Index, searchMatch.Length), tmpFont)
										e.Graphics.FillRectangle(hitBrush, New Rectangle(CInt(subItemBounds.X + StartWidth + beforeMatch.Width), subItemBounds.Y + 1, CInt(matchBounds.Width), subItemBounds.Height - 2))
									End Using
								Next
							End If

							Dim StartHeight As Integer = CInt((subItemBounds.Height / 2) - (subItem.Font.GetHeight / 2))

							If subItemBounds.Width > 0 And subItemBounds.Height > 0 And column.Width > 0 Then
								Dim tmpFontColor As System.Drawing.Color = CSGroundControlStyles.ListViewStyle.ListView_SelectedItem_ForeColor

								If e.Item.ForeColor = JalraTor.Style.StyleSheetOptions.CSStyle.GlobalForeColor_Warning Then
									tmpFontColor = e.Item.ForeColor
								End If
								' The subitem font size is divided by the horizontal factor before
								' drawing bold: 12-point at 1.5 draws at 8-point.
								Using boldFont As New Font(subItem.Font.FontFamily, subItem.Font.Size / AutoScaleValue.Width, FontStyle.Bold), textBrush As New SolidBrush(tmpFontColor)
									DrawText(e.Graphics, subItem.Text, boldFont, textBrush, subItemBounds.X + StartWidth, subItemBounds.Y + StartHeight, subItemBounds.Width - (StartWidth * 2), subItemBounds.Height - (StartHeight * 2), sf)
								End Using


							End If
						End If
					End If
				Next
			End If
		Else
			' Unselected cells are custom-drawn only when they contain a search hit; all others
			' use default drawing.
			Dim searchSubItem = e.SubItem
			If (SubitemContainsSearchtext(searchSubItem)) Then
				If Not e.ColumnIndex >= Columns.Count Then
					Dim column = Columns(e.ColumnIndex)
					Dim subItem = e.Item.SubItems(e.ColumnIndex)
					' Same substitution for a moved column 0 as in the selected-row branch.
					Dim subItemBounds = If(e.ColumnIndex = 0 And column.DisplayIndex > 0, GetSubItemZeroRect(e.ItemIndex), subItem.Bounds)

					Dim sf As New StringFormat
					Select Case column.TextAlign
						Case HorizontalAlignment.Left
							sf.Alignment = StringAlignment.Near
						Case HorizontalAlignment.Right
							sf.Alignment = StringAlignment.Far
						Case HorizontalAlignment.Center
							sf.Alignment = StringAlignment.Center
					End Select

					If subItemBounds.Width > 0 And subItemBounds.Height > 0 Then
						' The cell's own background is painted first because default drawing is
						' off for this cell.
						Using backBrush As New SolidBrush(subItem.BackColor)
							e.Graphics.FillRectangle(backBrush, subItemBounds)
						End Using

						Dim StartWidth As Integer = 4 'DefMargin!
						Dim IconStart As Integer = 4 'DefMargin!

						If e.ColumnIndex = 0 And CheckBoxes Then
							Dim CheckBoxSize = CInt(14 * AutoScaleValue.Height) '(14 x 14) Standard CheckBoxSize!
							Dim CheckBoxSizeHeight = CInt(14 * AutoScaleValue.Height) '(14 x 14) Standard CheckBoxSizeHeigth!
							Dim ElementSeperation As Integer = 4 '4px zwischen Icon und Text
							Dim CheckBoxHeight As Integer = CInt((subItemBounds.Height / 2) - (CheckBoxSizeHeight / 2))
							CheckBoxRenderer.DrawCheckBox(e.Graphics, New Point(subItemBounds.X + ElementSeperation, subItemBounds.Y + CheckBoxHeight), If(e.Item.Checked, CheckBoxState.CheckedNormal, CheckBoxState.UncheckedNormal))

							IconStart += CheckBoxSize + ElementSeperation
							StartWidth += CheckBoxSize + ElementSeperation
						End If

						If e.ColumnIndex = 0 And SmallImageList IsNot Nothing And e.Item.ImageIndex > -1 Then
							Dim IconHeight As Integer = CInt((subItemBounds.Height / 2) - (SmallImageList.ImageSize.Height / 2))
							If subItemBounds.Width > 0 And subItemBounds.Height > 0 Then
								e.Graphics.DrawImage(SmallImageList.Images(e.Item.ImageIndex), subItemBounds.X + IconStart, subItemBounds.Y + IconHeight, SmallImageList.ImageSize.Width, SmallImageList.ImageSize.Height)
							End If

							StartWidth += SmallImageList.ImageSize.Width

						ElseIf e.ColumnIndex = 0 And SmallImageList IsNot Nothing And Not e.Item.ImageKey = "" Then
							Dim IconHeight As Integer = CInt((subItemBounds.Height / 2) - (SmallImageList.ImageSize.Height / 2))
							If subItemBounds.Width > 0 And subItemBounds.Height > 0 Then

								If SmallImageList.Images IsNot Nothing AndAlso SmallImageList.Images.ContainsKey(e.Item.ImageKey) Then
									e.Graphics.DrawImage(SmallImageList.Images(e.Item.ImageKey), subItemBounds.X + IconStart, subItemBounds.Y + IconHeight, SmallImageList.ImageSize.Width, SmallImageList.ImageSize.Height)
								End If
							End If
							StartWidth += SmallImageList.ImageSize.Width
						End If
						If SearchText <> "" Then
							Dim reg = New Regex(GetRegExPatternForCurrentSearchtext(SearchText.ToLower))
							For Each searchMatch As Match In reg.Matches(subItem.Text.ToLower)
								' Hits in unselected rows use their own highlight colour, and the
								' hit is measured in a bold copy of the subitem font.
								Using tmpFont As New Font(subItem.Font, FontStyle.Bold), hitBrush As New SolidBrush(CSGroundControlStyles.ListViewStyle.ListViewItem_Hit_UnSelectedBackcolor)
									Dim beforeMatch = e.Graphics.MeasureString(subItem.Text.Substring(0, searchMatch.Index), tmpFont)
									Dim matchBounds = e.Graphics.MeasureString(subItem.Text.Substring(searchMatch.Index, searchMatch.Length), tmpFont)
									e.Graphics.FillRectangle(hitBrush, New Rectangle(CInt(subItemBounds.X + StartWidth + beforeMatch.Width), subItemBounds.Y + 1, CInt(matchBounds.Width), subItemBounds.Height - 2))
								End Using
							Next
						End If

						' The gap is halved only when positive: bounds 20 with a 14-pixel font
						' give 6, so 3; a 14-pixel font in 12-pixel bounds keeps -2 and starts
						' above the cell.
						Dim StartHeight As Integer = CInt((subItemBounds.Height - subItem.Font.GetHeight))

						If StartHeight > 0 Then
							StartHeight = CInt((StartHeight / 2))
						End If

						If subItemBounds.Width > 0 And subItemBounds.Height > 0 And column.Width > 0 Then
							Using boldFont As New Font(subItem.Font.FontFamily, subItem.Font.Size / AutoScaleValue.Width, FontStyle.Bold), textBrush As New SolidBrush(subItem.ForeColor)
								DrawText(e.Graphics, subItem.Text, boldFont, textBrush, subItemBounds.X + StartWidth, subItemBounds.Y + StartHeight, subItemBounds.Width - (StartWidth * 2), subItemBounds.Height - (StartHeight * 2), sf)
							End Using
						End If
					End If
				End If
			Else
				e.DrawDefault = True
			End If
		End If
	End Sub
	''' <summary>
	''' Sorted columns get the ascending or descending colours, border and sort image; all others
	''' get the normal header style. The header height is stored for the menu's fallback hit test.
	''' </summary>
	Private Sub Me_DrawColumnHeader(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawListViewColumnHeaderEventArgs) Handles Me.DrawColumnHeader
		Dim column = Columns(e.ColumnIndex)
		_headerHeight = e.Bounds.Height

		Dim FontCSheader As Font = CSGroundControlStyles.ListViewStyle.ListView_HeaderNormal_Font
		Dim columnFont = JalraTor.Forms.Form.CSForm.GetScaleFont(FontCSheader, AutoScaleValue)
		If _ColumnSort = e.ColumnIndex Then
			Dim columnSortImage = CSGroundControlStyles.ListViewStyle.ListView_HeaderAscendingImage

			FontCSheader = CSGroundControlStyles.ListViewStyle.ListView_HeaderAscending_Font
			Dim BackgroundColor1 As Color = CSGroundControlStyles.ListViewStyle.ListView_HeaderAscending_BackgroundColor1
			Dim BackgroundColor2 As Color = CSGroundControlStyles.ListViewStyle.ListView_HeaderAscending_BackgroundColor2
			Dim BorderColor As Color = CSGroundControlStyles.ListViewStyle.ListView_HeaderAscending_BorderColor
			Dim tmpFontColor As Color = CSGroundControlStyles.ListViewStyle.ListView_HeaderAscending_ForeColor
			If Not _SortAscending Then
				columnSortImage = CSGroundControlStyles.ListViewStyle.ListView_HeaderDescendingImage
				FontCSheader = CSGroundControlStyles.ListViewStyle.ListView_HeaderDescending_Font
				BackgroundColor1 = CSGroundControlStyles.ListViewStyle.ListView_HeaderDescending_BackgroundColor1
				BackgroundColor2 = CSGroundControlStyles.ListViewStyle.ListView_HeaderDescending_BackgroundColor2
				BorderColor = CSGroundControlStyles.ListViewStyle.ListView_HeaderDescending_BorderColor
				tmpFontColor = CSGroundControlStyles.ListViewStyle.ListView_HeaderDescending_ForeColor
			End If

			columnFont = JalraTor.Forms.Form.CSForm.GetScaleFont(FontCSheader, AutoScaleValue)

			Dim tmpHeight As Integer = e.Bounds.Height
			Dim tmpMapperStartEnd_Halbe_Hoehe As Integer = CInt(tmpHeight / 2)
			Dim SortImageHeight As Integer = columnSortImage.Height
			Dim SortImageWitdh As Integer = columnSortImage.Width
			Dim IsSortImageScaled As Boolean = True

			If IsSortImageScaled Then
				' The sort image is scaled unless the factor is 0 or 1: an 8x8 image at 1.5
				' becomes 12x12, and in a 24-pixel header its top sits at 12 - 6 = 6.
				If Not AutoScaleValue.Height = 0 AndAlso Not AutoScaleValue.Height = 1 Then SortImageHeight = CInt(SortImageHeight * AutoScaleValue.Height)
				If Not AutoScaleValue.Width = 0 AndAlso Not AutoScaleValue.Width = 1 Then SortImageWitdh = CInt(SortImageWitdh * AutoScaleValue.Width)
			End If

			Dim CurrentIconAlignVcenter As Integer = CInt(SortImageHeight / 2)

			Dim StartWidth As Integer = 4
			Dim StartHeight As Integer = tmpMapperStartEnd_Halbe_Hoehe - CurrentIconAlignVcenter

			Dim CurrentFontHeight As Integer = CInt(columnFont.GetHeight)
			Dim CurrentFontAlignVcenter As Integer = CInt(CurrentFontHeight / 2)
			' The header text starts after the 4-pixel margin and the sort image, 4 + 12 = 16
			' pixels in the example above.
			Dim StartWidthFont As Integer = StartWidth + SortImageWitdh
			Dim StartHeightFont As Integer = tmpMapperStartEnd_Halbe_Hoehe - CurrentFontAlignVcenter

			Dim TextAreaStartX = e.Bounds.X + StartWidthFont
			Dim TextAreaStartY = e.Bounds.Y + StartHeightFont
			Dim TextAreaBoundsWith = e.Bounds.Width - (StartWidthFont * 2)
			Dim TextAreaBoundsHeight = e.Bounds.Height - (StartHeightFont * 2)

			Dim ImgAreaStartX = e.Bounds.X + StartWidth
			Dim ImgAreaStartY = e.Bounds.Y + StartHeight


			If e.Bounds.Width > 0 And e.Bounds.Height > 0 Then
				Using headBrush As New Drawing2D.LinearGradientBrush(e.Bounds, BackgroundColor1, BackgroundColor2, Drawing2D.LinearGradientMode.Vertical), borderPen As New Pen(BorderColor)
					e.Graphics.FillRectangle(headBrush, e.Bounds)
					e.Graphics.DrawRectangle(borderPen, e.Bounds)
				End Using
				e.Graphics.DrawImage(columnSortImage, ImgAreaStartX, ImgAreaStartY, SortImageWitdh, SortImageHeight)

				Using headFont As New Font(FontCSheader, FontStyle.Bold), textBrush As New SolidBrush(tmpFontColor)
					DrawText(e.Graphics, column.Text, headFont, textBrush, TextAreaStartX, TextAreaStartY, TextAreaBoundsWith, TextAreaBoundsHeight, New StringFormat With {.Alignment = StringAlignment.Near
						  })
				End Using
			End If

		Else
			Dim tmpHeight As Integer = e.Bounds.Height
			Dim tmpMapperStartEnd_Halbe_Hoehe As Integer = CInt(tmpHeight / 2)

			Dim CurrentFontHeight As Integer = CInt(columnFont.GetHeight)
			Dim CurrentFontAlignVcenter As Integer = CInt(CurrentFontHeight / 2)

			Dim StartWidth As Integer = 4
			Dim StartHeight As Integer = tmpMapperStartEnd_Halbe_Hoehe - CurrentFontAlignVcenter

			Dim TextAreaStartX = e.Bounds.X + StartWidth
			Dim TextAreaStartY = e.Bounds.Y + StartHeight
			Dim TextAreaBoundsWith = e.Bounds.Width - (StartWidth * 2)
			Dim TextAreaBoundsHeight = e.Bounds.Height - (StartHeight * 2)
			If e.Bounds.Width > 0 And e.Bounds.Height > 0 Then
				Using headBrush As New Drawing2D.LinearGradientBrush(e.Bounds, CSGroundControlStyles.ListViewStyle.ListView_HeaderNormal_BackgroundColor1, CSGroundControlStyles.ListViewStyle.ListView_HeaderNormal_BackgroundColor2, Drawing2D.LinearGradientMode.Vertical), borderPen As New Pen(CSGroundControlStyles.ListViewStyle.ListView_HeaderNormal_BorderColor), textBrush As New SolidBrush(CSGroundControlStyles.ListViewStyle.ListView_HeaderNormal_ForeColor)
					e.Graphics.FillRectangle(headBrush, e.Bounds)
					e.Graphics.DrawRectangle(borderPen, e.Bounds)

					DrawText(e.Graphics, column.Text, FontCSheader, textBrush, TextAreaStartX, TextAreaStartY, TextAreaBoundsWith, TextAreaBoundsHeight, New StringFormat With {.Alignment = StringAlignment.Near})
				End Using
			End If

		End If
	End Sub
	Private Sub Me_ContextMenuStripChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ContextMenuStripChanged
		' Keeps _cmnuMyContext on the current strip so its Opening event is handled even after
		' ContextMenuStrip is replaced.
		_cmnuMyContext = ContextMenuStrip
	End Sub
	Private Sub _cmnuMyContext_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _cmnuMyContext.Opening
		' Clearing the sort is offered only while a column is sorted and column reordering is
		' allowed.
		_cmnuRemoveOrder.Visible = If((_ColumnSort >= 0) And AllowColumnReorder, True, False)

		If AllowRestoreHeaderContextMenue Then
			If View = View.Details And Not HeaderStyle = ColumnHeaderStyle.None Then
				' The callback returns False, so only the first child window's screen
				' rectangle is stored in _headerRect. Where user32 has no EnumChildWindows
				' (Mono), _headerRect is the strip of the header's drawn height at the top.
				' Both it and MousePosition are in screen coordinates.
				Try
					' Fills _headerRect through EnumWindowCallBack.
					EnumChildWindows(Handle, AddressOf EnumWindowCallBack, IntPtr.Zero)
				Catch ex As TypeLoadException
					_headerRect = RectangleToScreen(New Rectangle(0, 0, ClientSize.Width, _headerHeight))
				End Try
				' On a header click the ordinary menu is cancelled and the header menu is shown at
				' the mouse instead; clicks elsewhere open the ordinary menu unchanged.
				If _headerRect.Contains(Control.MousePosition) Then
					e.Cancel = True
					' Handlers are removed from the old per-column entries before they are
					' cleared, so the discarded entries hold no link to this control.
					For Each ColumnItem As ToolStripMenuItem In _cmnuRestoreMyHeaderSingleItem.DropDownItems
						RemoveHandler ColumnItem.Click, AddressOf _cmnuRestoreSingleItem_Click
					Next

					_cmnuRestoreMyHeaderSingleItem.DropDownItems.Clear()

					' One entry per column in display order, with the column's Index in Tag so the
					' click handler can find it after reordering.
					For Each headerColumn In (From clm As ColumnHeader In Columns.Cast(Of Object)() Order By clm.DisplayIndex Ascending)
						Dim tmpToolStripItem As ToolStripMenuItem
						Dim ToolStripText As String = headerColumn.Text
						Dim ToolStripTag As Integer = headerColumn.Index

						tmpToolStripItem = New ToolStripMenuItem With {.Text = ToolStripText, .Tag = ToolStripTag}
						Dim newButtonEvent As EventHandler = AddressOf _cmnuRestoreSingleItem_Click
						AddHandler tmpToolStripItem.Click, newButtonEvent

						_cmnuRestoreMyHeaderSingleItem.DropDownItems.Add(tmpToolStripItem)
					Next

					_cmnuRestoreMyHeaderAdvanced.Enabled = Columns.Count > 0

					_cmnuRestoreMyHeaderContext.Show(Me, PointToClient(System.Windows.Forms.Control.MousePosition))
				Else
				End If
			Else
			End If
		Else
		End If
	End Sub
	Private Sub _cmnuDeleteContext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cmnuDeleteContext.Click
		RaiseEvent SendDelete(sender)
	End Sub
	''' <summary>
	''' Clears the sort, then widens and narrows the formerly sorted column by one pixel to force
	''' its header to repaint without the sort style.
	''' </summary>
	Sub RemoveOrder(sender As System.Object, e As System.EventArgs) Handles _cmnuRemoveOrder.Click
		Dim tmpColumnsort = _ColumnSort
		ColumnSort = -1
		If tmpColumnsort >= 0 Then
			Columns(tmpColumnsort).Width += 1
			Columns(tmpColumnsort).Width -= 1
		End If
	End Sub
	''' <summary>
	''' Puts every column back at its own index position with a width of 100.
	''' </summary>
	Private Sub _cmnuReorderMyHeaderItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmnuRestoreMyHeaderItem.Click
		If Columns.Count > 0 Then
			For ColumnIndex As Integer = 0 To Columns.Count - 1
				Columns(ColumnIndex).DisplayIndex = ColumnIndex
				Columns(ColumnIndex).Width = 100
			Next
		End If
	End Sub

	Private Sub _cmnuRestoreMyHeaderAutoSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmnuRestoreMyHeaderAutoSize.Click
		If Columns.Count > 0 Then
			For ColumnIndex As Integer = 0 To Columns.Count - 1
				' Columns of width 0 are left hidden; the rest are sized to their header text.
				If Columns(ColumnIndex).Width > 0 Then
					AutoResizeColumn(ColumnIndex, ColumnHeaderAutoResizeStyle.HeaderSize)
				End If
			Next
			Refresh()
		End If
	End Sub
	Private Sub _cmnuRestoreMyHeaderAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmnuRestoreMyHeaderAdvanced.Click
		' The dialog is given the column headers as a list. On OK, each entry's DisplayIndex and
		' Width is written to the column with the same Index.
		Dim tmpForm As New CSListViewColumnConfiguration With {.ListViewColumns = (From clm As ColumnHeader In Me.Columns.Cast(Of Object)() Select clm).ToList}
		With tmpForm
			If tmpForm.ShowDialog() = DialogResult.OK Then
				For Each clm In tmpForm.ListViewColumns
					Me.Columns(clm.Index).DisplayIndex = clm.DisplayIndex
					Me.Columns(clm.Index).Width = clm.Width
				Next
				Me.Refresh()
			End If
		End With
	End Sub
	''' <summary>
	''' Gives the column whose index sits in the entry's Tag a width of 100, which also brings back
	''' a column hidden at width 0.
	''' </summary>
	Private Sub _cmnuRestoreSingleItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim tmpItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

		Columns(tmpItem.Tag).width = 100

	End Sub

	Private Sub _cmnuExportToExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmnuExportToExcel.Click
		Dim NewExportInfo As New CSExportInfo(Me, CSExportInfo.enumExportFormat.Excel)
		NewExportInfo.ShowDialog()
	End Sub
	Private Sub _cmnuExportToText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmnuExportToText.Click
		Dim NewExportInfo As New CSExportInfo(Me, CSExportInfo.enumExportFormat.Text)
		NewExportInfo.ShowDialog()
	End Sub
	Private Sub MeToolTip_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles MeToolTip.Popup
		' Cancels every tooltip popup while the global ToolTipShow setting is False.
		e.Cancel = JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow = False
	End Sub
	''' <summary>
	''' Works out the rectangle of column 0 for a row when that column is not first on screen. The
	''' header's item rectangle for column 0 gives its left and right edges in header coordinates,
	''' the horizontal scroll offset converts them to list coordinates, and the row supplies Y and
	''' height. Column 0 displayed at header x 250 with width 80 and a scroll of 30 gives X 220,
	''' width 80.
	''' </summary>
	Private Function GetSubItemZeroRect(ByVal rowIndex As Integer) As Rectangle

		''Get the header wnd through LVM_GETHEADER
		Dim HWND_Header As System.IntPtr = SendMessage(Handle, &H101F, CType(0, IntPtr), CType(0, IntPtr))


		''Get the coordinate orgin of ListView in header's coordinate system
		Dim Rct_Rectangle As RECT
		Dim pRect As IntPtr
		Rct_Rectangle = New RECT
		' The RECT is copied to unmanaged memory because this SendMessage takes an IntPtr lParam;
		' the buffer is freed before returning.
		pRect = Marshal.AllocCoTaskMem(Marshal.SizeOf(Of RECT)(Rct_Rectangle))
		Marshal.StructureToPtr(Rct_Rectangle, pRect, False)
		SendMessage(HWND_Header, &H1207, CType(0, IntPtr), pRect) 'HDM_GETITEMRECT
		Dim HSBScrollpos As Integer = 0
		Dim horzScrollInfo As New SCROLLINFO()
		horzScrollInfo.cbSize = Marshal.SizeOf(horzScrollInfo)
		horzScrollInfo.fMask = CInt(ScrollInfoMask.SIF_POS)

		' If the scroll info cannot be read, the offset stays 0.
		If GetScrollInfo(Me.Handle, ScrollBarDirection.SB_HORZ, horzScrollInfo) <> 0 Then
			HSBScrollpos = horzScrollInfo.nPos
		End If

		Rct_Rectangle = CType(Marshal.PtrToStructure(pRect, GetType(RECT)), RECT)


		' Retreive the bounds of the desired item/subitem
		Dim Rect_Item As Rectangle = Me.GetItemRect(rowIndex, ItemBoundsPortion.Entire)

		' Override the X coordinate of the origin with the ListView's
		Rect_Item.X = Rct_Rectangle.Left - HSBScrollpos
		' Width comes straight from the header item, since the row rectangle spans every column.
		Rect_Item.Width = Rct_Rectangle.Right - Rct_Rectangle.Left

		Marshal.FreeCoTaskMem(pRect)
		' Return the value
		Return Rect_Item

	End Function
	''' <summary>
	''' Screen rectangle of the header as found by EnumWindowCallBack or by the fallback in the
	''' Opening handler.
	''' </summary>
	Dim _headerRect As Rectangle
	Dim _headerHeight As Integer
	Private Function EnumWindowCallBack(
	 ByVal hwnd As IntPtr,
	 ByVal lParam As IntPtr
   ) As Boolean
		' A failed GetWindowRect leaves an empty rectangle, so the hit test fails and the ordinary
		' menu opens.
		Dim rc As New RECT()

		If Not GetWindowRect(hwnd, rc) Then
			_headerRect = Rectangle.Empty
		Else
			_headerRect = New Rectangle(
	  rc.Left,
	  rc.Top,
	  rc.Right - rc.Left,
	  rc.Bottom - rc.Top
	 )
		End If

		Return False
	End Function
	''' <summary>
	''' Subclasses the native header window and fills the strip to the right of the last column in
	''' the header bar colour after the header has painted. OnInvalidated creates it in Details view
	''' and releases it in other views.
	''' </summary>
	Private Class CSListViewHeader
		Inherits NativeWindow
		Private ParentListView As CSListView
		Private Const WM_PAINT As Long = &HF
		Private Const LVM_GETHEADER As Long = &H101F
		<System.Runtime.InteropServices.DllImport("user32.dll")>
		Private Shared Function GetUpdateRect(ByVal hWnd As IntPtr,
  <System.Runtime.InteropServices.Out()>
   ByRef rect As RECT,
  ByVal bErase As Boolean) As Boolean
		End Function
		<System.Runtime.InteropServices.DllImport("User32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Auto)>
		Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As IntPtr
		End Function

		Public Sub New(ByVal Parent As CSListView)
			ParentListView = Parent
			' LVM_GETHEADER returns the header's window handle, and AssignHandle routes that
			' window's messages through WndProc below.
			Dim hwnd As IntPtr = SendMessage(Parent.Handle, CInt(LVM_GETHEADER), 0, 0)
			Me.AssignHandle(hwnd)
		End Sub

		Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
			If m.Msg = WM_PAINT Then
				Try
					Dim lrc As New RECT

					' The update region is read before the base call because the header's own
					' painting validates it. If nothing needs painting, the message returns
					' without reaching the header at all.
					If Not GetUpdateRect(Me.Handle, lrc, False) Then
						Return
					Else
						MyBase.WndProc(m)
					End If

					' The filler starts after all columns: an update area from 0 to 600 with
					' columns of 100 and 150 is filled from x 250, and the update width of 600
					' runs past the window edge.
					Dim tmpLeft As Integer = lrc.Left
					For Each oCol As System.Windows.Forms.ColumnHeader In ParentListView.Columns
						tmpLeft += oCol.Width
					Next

					Dim tmpGraphic As Graphics = Graphics.FromHwnd(Me.Handle)
					Dim SolidBrush = New System.Drawing.SolidBrush(CSGroundControlStyles.ListViewStyle.ListView_HeaderBar_BackgroundColor)
					Dim ClipPen = New Pen(CSGroundControlStyles.ListViewStyle.ListView_HeaderBar_BackgroundColor)
					tmpGraphic.DrawRectangle(ClipPen, tmpLeft, lrc.Top, lrc.Right - lrc.Left, lrc.Bottom - lrc.Top)
					tmpGraphic.FillRectangle(SolidBrush, tmpLeft, lrc.Top, lrc.Right - lrc.Left, lrc.Bottom - lrc.Top)
					ClipPen.Dispose()
					SolidBrush.Dispose()
					tmpGraphic.Dispose()

				Catch ex As Exception
					Try
						' Painting errors are appended to a log file in the startup folder, any
						' failure of the logging itself is ignored, and the exception is thrown
						' again.
						If Not Directory.Exists(Application.StartupPath & "\OnPaintErr") Then Directory.CreateDirectory(Application.StartupPath & "\OnPaintErr")
						File.AppendAllText(Application.StartupPath & "\OnPaintErr\CSGroundControls_CSListview_WndProc.txt", Now.ToString & ": " & ex.GetType.FullName & " " & ex.Message & vbNewLine)
					Catch

					End Try
					Throw ex

				End Try

			Else
				MyBase.WndProc(m)
			End If

		End Sub
		''' <summary>
		''' Sequential layout of four Integers matches the Win32 RECT that GetUpdateRect fills.
		''' </summary>
		<System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential)>
		Structure RECT
			Public Left As Integer
			Public Top As Integer
			Public Right As Integer
			Public Bottom As Integer
		End Structure
	End Class
	''' <summary> Contains information about a custom drawing notification message.</summary>'(of LVM_CUSTOMDRAW)
	<StructLayout(LayoutKind.Sequential)>
	Structure NMCUSTOMDRAW

		''' <summary>Contains information about a notification message.</summary>
		Public hdr As NMHDR


		''' <summary>Drawing stage.</summary>
		Public dwDrawStage As Integer


		''' <summary>The device context for the control.</summary>
		Public hdc As IntPtr



		''' <summary>Client rectangle of the control.</summary>
		Public rc As RECT

		''' <summary>Item's or subitem's specification.</summary>
		Public dwItemSpec As IntPtr


		''' <summary>Item's or subitem's state.</summary>
		Public uItemState As Integer


		''' <summary>Item specific data.</summary>
		Public lItemlParam As Integer

		''' <summary>
		''' Reads the structure out of the memory that the message's lParam points to.
		''' </summary>
		Public Shared Function FromMessage(ByVal msg As Message) As NMCUSTOMDRAW
			Return DirectCast(msg.GetLParam(GetType(NMCUSTOMDRAW)), NMCUSTOMDRAW)
		End Function

	End Structure
	''' <summary> Defines the basic information about a notification message. (of NMHDR)</summary>
	Public Structure NMHDR

		''' <summary>Window handle to the control sending a message.</summary>
		Public hwndFrom As IntPtr


		''' <summary>Identifier of the control sending a message.</summary>
		Public idFrom As Integer


		''' <summary>Specifies the notification code.</summary>
		Public code As Integer

	End Structure
	''' <summary>
	''' Contains information that the control parent uses while
	''' processing the ListView custom draw notifications.
	''' (of NMLVCUSTOMDRAW)
	''' </summary>
	<StructLayout(LayoutKind.Sequential)>
	Structure NMLVCUSTOMDRAW

		''' <summary>Notification information.</summary>
		Public nmcd As NMCUSTOMDRAW


		''' <summary>Text Color</summary>
		Public clrText As UInt32


		''' <summary>Text background color</summary>
		Public clrTextBk As UInt32


		''' <summary>Subitem's index</summary>
		Public iSubItem As Integer


		''' <summary>Flag that specifies an item's type</summary>
		Public dwItemType As UInt32


		''' <summary>Item's face color</summary>
		Public clrFace As UInt32


		''' <summary>Icon effect.</summary>
		Public iIconEffect As Integer


		''' <summary>Icon's state.</summary>
		Public iIconPhase As Integer


		''' <summary>DrawTheme Part ID.</summary>
		Public iPartId As Integer


		''' <summary>DrawTheme State ID.</summary>
		Public iStateId As Integer


		''' <summary>Subitem's bounding rectangle.</summary>
		Public rcText As RECT


		''' <summary>Text alignment of the column.</summary>
		Public uAlign As UInt32

	End Structure

	''' <summary>
	''' Same Win32 RECT layout, used by GetWindowRect and by the HDM_GETITEMRECT buffer.
	''' </summary>
	<StructLayout(LayoutKind.Sequential)>
	Public Structure RECT
		Public Left As Integer
		Public Top As Integer
		Public Right As Integer
		Public Bottom As Integer
	End Structure

	''' <summary>
	''' cbSize must be set to the structure size before GetScrollInfo is called; fMask chooses which
	''' fields are filled.
	''' </summary>
	<StructLayout(LayoutKind.Sequential)>
	Private Structure SCROLLINFO
		Public cbSize As Integer
		Public fMask As Integer
		Public nMin As Integer
		Public nMax As Integer
		Public nPage As Integer
		Public nPos As Integer
		Public nTrackPos As Integer
	End Structure

	''' <summary>
	''' Values match the Win32 SB_ scroll bar constants.
	''' </summary>
	Private Enum ScrollBarDirection As Integer
		SB_HORZ = 0
		SB_VERT = 1
		SB_CTL = 2
		SB_BOTH = 3
	End Enum

	Private Enum ScrollInfoMask As Integer
		SIF_RANGE = 1
		SIF_PAGE = 2
		SIF_POS = 4
		SIF_DISABLENOSCROLL = 8
		SIF_TRACKPOS = 16
		''' <summary>
		''' SIF_ALL combines range, page, position and track position: 1 + 2 + 4 + 16 = 23.
		''' </summary>
		SIF_ALL = 23
	End Enum

	''' <summary>
	''' Signature of the callback passed to EnumChildWindows.
	''' </summary>
	Private Delegate Function EnumWinCallBack(ByVal hwnd As IntPtr, ByVal lParam As IntPtr) As Boolean

	Delegate Sub DgtClearItems()
	''' <summary>
	''' Called from any thread; off the control's thread it re-enters itself through a synchronous
	''' Invoke.
	''' </summary>
	Public Sub ClearItems()
		If Me.InvokeRequired Then
			Dim MyDelegate = New DgtClearItems(AddressOf ClearItems)
			Me.Invoke(MyDelegate, New Object() {})
		Else
			Items.Clear()
		End If
	End Sub
	''' <summary>
	''' The image list is rescaled on the first non-null SetItems call only; a second pass would
	''' scale again, turning 24 pixels at factor 1.5 into 36.
	''' </summary>
	Dim IsPreSetImageListDone As Boolean = False
	Delegate Sub DgtSetItems(ByVal itms As List(Of ListViewItem))
	''' <summary>
	''' Adds a batch of rows on the control's thread and then lets SetCsStyle reset fonts on every
	''' row, keeping bold rows bold.
	''' </summary>
	Public Sub SetItems(ByVal Items As List(Of ListViewItem))
		If Me.InvokeRequired Then
			Dim MyDelegate = New DgtSetItems(AddressOf SetItems)
			Me.Invoke(MyDelegate, New Object() {Items})
		Else
			If Items IsNot Nothing Then
				If Not IsPreSetImageListDone Then
					Pre_SetImageList_SetCsStyle()
					IsPreSetImageListDone = True
				End If
				Me.Items.AddRange(Items.ToArray)
				SetCsStyle()
			End If
		End If
	End Sub
	Delegate Sub DgtSetItem(ByVal Item As ListViewItem)
	''' <summary>
	''' Applies the same bold-preserving font rule as SetCsStyle to this one item before adding it,
	''' avoiding a pass over the whole list.
	''' </summary>
	Public Sub SetItem(ByVal Item As ListViewItem)
		If Me.InvokeRequired Then
			Dim MyDelegate = New DgtSetItem(AddressOf SetItem)
			Me.Invoke(MyDelegate, New Object() {Item})
		Else
			If Not Me.Disposing AndAlso Not Me.IsDisposed Then
				Dim boldLvItem = False
				If Item.Font IsNot Nothing Then boldLvItem = Item.Font.Bold
				If boldLvItem AndAlso Me.Font IsNot Nothing AndAlso Not Me.Font.Bold Then
					Item.Font = New System.Drawing.Font(Me.Font, FontStyle.Bold)
				Else
					Item.Font = Me.Font
				End If

				If Item.SubItems IsNot Nothing AndAlso Item.SubItems.Count > 0 Then
					For Each oSubLI As ListViewItem.ListViewSubItem In Item.SubItems
						Dim bold = False
						If oSubLI.Font IsNot Nothing Then bold = oSubLI.Font.Bold
						If bold AndAlso Me.Font IsNot Nothing AndAlso Not Me.Font.Bold Then
							oSubLI.Font = New System.Drawing.Font(Me.Font, FontStyle.Bold)
						Else
							oSubLI.Font = Me.Font
						End If
					Next
				End If
				If Me.Items IsNot Nothing AndAlso Item IsNot Nothing Then Me.Items.Add(Item)
			End If
		End If
	End Sub
	Delegate Sub DgtAfterClearItems(ByVal tmpSearch As String, ByVal tmpSearchNext As String, ByVal tmpSearchMore As String)
	''' <summary>
	''' Selects the first row whose text or subitem text begins with tmpSearch, then narrows with
	''' the optional second and third strings. For "10" then "2", the search finds the first row
	''' starting with "10" and then, from that row on, the first starting with "2". A string that
	''' finds nothing leaves no row selected.
	''' </summary>
	Public Sub AfterClearItems(ByVal tmpSearch As String, Optional ByVal tmpSearchNext As String = "", Optional ByVal tmpSearchMore As String = "")

		If Me.InvokeRequired Then
			Dim MyDelegate = New DgtAfterClearItems(AddressOf AfterClearItems)
			Me.Invoke(MyDelegate, New Object() {tmpSearch, tmpSearchNext, tmpSearchMore})
		Else
			If tmpSearch <> "" And Items.Count > 0 Then 'Suchtext eingegeben
				Dim tmpItem As ListViewItem = FindItemWithText(tmpSearch, True, 0) 'anzufahrenden Text suchen
				If tmpItem IsNot Nothing AndAlso Not tmpItem.Index < 0 Then
					If Not String.IsNullOrWhiteSpace(tmpSearchNext) Then
						If tmpItem IsNot Nothing AndAlso Not tmpItem.Index < 0 Then tmpItem = FindItemWithText(tmpSearchNext, True, tmpItem.Index)
					End If
					If Not String.IsNullOrWhiteSpace(tmpSearchMore) Then
						If tmpItem IsNot Nothing AndAlso Not tmpItem.Index < 0 Then tmpItem = FindItemWithText(tmpSearchMore, True, tmpItem.Index)
					End If
					If Not tmpItem Is Nothing AndAlso Not tmpItem.Index < 0 Then
						_SelectedItem = tmpItem.Index
						_NoSelect = True
						' The selection is cleared here because fncSelectItem clears it only while
						' Shift is held; _NoSelect keeps ItemSelected from being raised.
						SelectedItems.Clear()
						fncSelectItem()
						_NoSelect = False
					End If
				End If
			End If
		End If
	End Sub
	Delegate Sub DgtsetColumnText(ByVal i As Integer)
	''' <summary>
	''' Strips the sort markers "&gt; " and "&lt; " from column i's header text, so "&gt; Name"
	''' becomes "Name". Errors, including an index out of range, are swallowed.
	''' </summary>
	Public Sub setColumnText(ByVal i As Integer)
		If Me.InvokeRequired Then
			Dim MyDelegate = New DgtsetColumnText(AddressOf setColumnText)
			Me.Invoke(MyDelegate, New Object() {i})
		Else
			Try
				If Not Me Is Nothing AndAlso Not Me.IsDisposed AndAlso Me.IsHandleCreated Then
					Dim clm = Me.Columns(i)
					If Not clm Is Nothing AndAlso Not clm.Text Is Nothing Then
						Dim localColumntext As New System.Text.StringBuilder(clm.Text)
						localColumntext = localColumntext.Replace("> ", "").Replace("< ", "")
						clm.Text = localColumntext.ToString
						localColumntext = Nothing
					End If
				End If
			Catch ex As Exception
			End Try
		End If
	End Sub

	Private Sub _cmnuReload_Click(sender As System.Object, e As System.EventArgs) Handles _cmnuReload.Click
		' Runs the action given through ActionReload.
		OnActionReload()
	End Sub

	''' <summary>
	''' Runs once, from the container's Layout event. If the container's scale factor differs from
	''' the cached value, the control font is rescaled and every item and subitem gets it; the row
	''' height is then set from the scale in either case.
	''' </summary>
	Private Sub ChangeLayout()
		If Not DoChangeLayout AndAlso Not HasChangedLayout Then
			DoChangeLayout = True
			Dim newScaleValue As SizeF = JalraTor.Forms.Form.CSForm.GetScaleValue(Me)
			If newScaleValue <> _AutoScaleValue Then
				Font = JalraTor.Forms.Form.CSForm.GetScaleFont(Font, AutoScaleValue)
				If Items IsNot Nothing AndAlso Items.Count > 0 Then
					For Each oLI As ListViewItem In Items
						oLI.Font = Font
						If oLI IsNot Nothing AndAlso oLI.SubItems IsNot Nothing AndAlso oLI.SubItems.Count > 0 Then
							For Each oSubLI In oLI.SubItems
								oSubLI.Font = Font
							Next
						End If
					Next
				End If
			End If
			' Row height is applied even when the factor is unchanged, because until now nothing
			' has sized the rows for the current scale.
			SetHeight()
			DoChangeLayout = False
			HasChangedLayout = True
		End If
	End Sub
End Class
