Imports JalraTor.Controls.GroundControls
Imports JalraTor.Forms.Form

''' <summary>
''' The main window: its menu strip holds the main menu that CSMenu builds for the session's
''' settings. The masks that an entry would open are not part of the program, so a click opens
''' nothing.
''' </summary>
Public Class frmMain
    Inherits CSForm

    Friend WithEvents mnuMain As New MenuStrip

    Public Sub New()
        Text = "JalraTor"
        Size = New Size(1024, 700)
        MainMenuStrip = mnuMain
        Controls.Add(mnuMain)
        For Each Item As CSMenu.clsMenuItem In CSMenu.GetMenuStruct(CType(-1, CSMenu.MenuItemType_Enum), Program.GetMenuSettings())
            mnuMain.Items.Add(CSMenu.GetCSMenuItemByClsMenuItem(Item, CSMenu.MenuArt_Enum.MAIN, Nothing))
        Next
    End Sub

End Class
