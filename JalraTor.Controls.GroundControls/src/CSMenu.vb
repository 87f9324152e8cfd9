Option Explicit On
Option Infer Off
Partial Public Class CSMenu
  Inherits System.Windows.Forms.ToolStripMenuItem
  '-- Languages
  Private itmlang As JalraTor.Language.Menu = Nothing
  Private _MenuArt As CSMenu.MenuArt_Enum = CSMenu.MenuArt_Enum.NORMAL
#If False Then ' MenuItemType is built as the auto-property of CSMenu.MenuItemType.MainReportKey.CSMenuItem.vb; this field stays out of the build.
  Private _MenuItemType As CSMenu.MenuItemType_Enum = CSMenu.MenuItemType_Enum.Unknown
#End If

  Protected Overrides Sub Dispose(disposing As Boolean)
    ' Only the reference is dropped. The language object itself is not disposed here.
    If itmlang IsNot Nothing Then itmlang = Nothing
    Call MyBase.Dispose(disposing)
  End Sub

  ''' <summary>
  ''' CS-Language
  ''' </summary>
  Public ReadOnly Property MenuItemLanguage As JalraTor.Language.Menu
    Get
      Return itmlang
    End Get
  End Property

  ''' <summary>
  ''' Menüart
  ''' </summary>
  <ComponentModel.Category("JalraTor")>
  Public Property MenuArt As CSMenu.MenuArt_Enum
    Get
      Return _MenuArt
    End Get
    Set(value As CSMenu.MenuArt_Enum)
      _MenuArt = value
    End Set
  End Property

  Public Sub New()
    MyBase.New()
    ' The shared style is applied in the constructor, so each instance has it before the
    ' designer sets any property.
    Call Me.SetCsStyle()
  End Sub

End Class
