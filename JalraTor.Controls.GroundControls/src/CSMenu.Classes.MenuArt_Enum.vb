' Nested data holders for the CSMenu menu item: a tree node for one menu entry, a bag of license
' and workflow-user settings, and a two-value menu kind.
Imports System.Drawing.Imaging
Imports JalraTor.Shared.SharedStructure
Imports System.Runtime.CompilerServices

Partial Public Class CSMenu
    Inherits ToolStripMenuItem


#Region "Classes"

    Class clsMenuItem
        ''' <summary>
        ''' Writes the auto-property backing fields directly, so omitted optionals give group -1 and
        ''' enabled True, and SubItems keeps the reference passed in, including Nothing.
        ''' </summary>
        Public Sub New(MenuItemArt As MenuItemType_Enum, CanOpen As Boolean, SubItems As IEnumerable(Of clsMenuItem), Optional GroupIndex As Integer = -1, Optional IsEnabled As Boolean = True)
            _MenuItemArt = MenuItemArt
            _CanOpen = CanOpen
            _SubItems = SubItems
            _GroupIndex = GroupIndex
            _IsEnabled = IsEnabled
        End Sub
        ''' <summary>
        ''' Leaves the property initializers in force: group -1, Unknown kind, not openable,
        ''' enabled, SubItems Nothing.
        ''' </summary>
        Sub New()

        End Sub


        Property GroupIndex As Integer = -1
        Property MenuItemArt As MenuItemType_Enum = MenuItemType_Enum.Unknown

        Property CanOpen As Boolean = False
        Property IsEnabled As Boolean = True
        ''' <summary>
        ''' Child nodes make the tree recursive.
        ''' </summary>
        Property SubItems As IEnumerable(Of clsMenuItem)
    End Class
    Public Class clsMenuSettings
        Property LicenseNumber As String
        Property clsLicenceAuthority As CSStructure.clsLicenceAuthority
        Property IsSingleUserLicense As Boolean = False
        Property IsAdmin As Boolean = False
        Property UserWorkflow As CSStructure.clsWorkflowUser
        Property UserWorkflowAuthority As CSStructure.clsWorkflowUserAuthority

    End Class


#End Region


    Enum MenuArt_Enum
        MAIN
        NORMAL
    End Enum


End Class
