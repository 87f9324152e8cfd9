' Maps menu item types to main report keys and builds CSMenu tool strip items, with nested
' drop-downs, from clsMenuItem descriptions. GetCSMenuItemByClsMenuItem copies an item's type,
' title, enabled state and icon onto a new CSMenu. When the item can open, it wires the click to a
' caller-supplied action that receives the item's type. It then recurses over the sub-items,
' grouped by group index, and puts a separator between groups.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports JalraTor.Shared.SharedStructure

Partial Public Class CSMenu
    Inherits ToolStripMenuItem

#Region " Properties "

#Region "MenuArt"
#If False Then ' MenuArt is built from its full property in CSMenu.vb; this copy stays out of the build.
    <Category("Elementeigenschaften")>
    Public Property MenuArt As MenuArt_Enum
#End If

#End Region

#Region "MenuItemArt"
    ''' <summary>
    ''' Defaults to Unknown, which has no case in GetMainReportKeyByMenuType.
    ''' </summary>
    <Category("Elementeigenschaften")>
    Public Property MenuItemType As MenuItemType_Enum = MenuItemType_Enum.Unknown

#End Region


#End Region

#Region " Methods "

    ''' <summary>
    ''' Gibt mit einem übergebenen Type den zugehörigen Key zurück
    ''' </summary>
    Public Shared Function GetMainReportKeyByMenuType(MenuType As MenuItemType_Enum, Optional ByVal IsCollectiveBillPrint As Boolean = False) As CSStructure.enumMainReportKey
        ' Each listed type maps to one key. Newsletter_Main and System_RunningChanges_Newsletter
        ' both map to NewsletterMain.
        Select Case MenuType
            Case MenuItemType_Enum.Report_Main
                Return CSStructure.enumMainReportKey.ReportMain
            Case MenuItemType_Enum.Report_LabelMain
                Return CSStructure.enumMainReportKey.ReportLabelMain
            Case MenuItemType_Enum.Report_Constant
                Return CSStructure.enumMainReportKey.ReportConstant
            Case MenuItemType_Enum.Report_LabelConstant
                Return CSStructure.enumMainReportKey.ReportLabelConstant
            Case MenuItemType_Enum.Report_Action
                Return CSStructure.enumMainReportKey.ReportAction
            Case MenuItemType_Enum.Report_DocumentReport
                Return CSStructure.enumMainReportKey.ReportDocument
            Case MenuItemType_Enum.Report_Document
                ' Only Report_Document consults IsCollectiveBillPrint: Report_Document with True
                ' gives DocumentDocument_CollectivBilling, with False gives DocumentDocument, and
                ' every other type ignores the flag.
                If IsCollectiveBillPrint Then
                    Return CSStructure.enumMainReportKey.DocumentDocument_CollectivBilling
                Else
                    Return CSStructure.enumMainReportKey.DocumentDocument
                End If
            Case MenuItemType_Enum.Report_LabelDocument
                Return CSStructure.enumMainReportKey.ReportLabelDocument
            Case MenuItemType_Enum.Report_CashRegisterReport
                Return CSStructure.enumMainReportKey.CashRegisterReport
            Case MenuItemType_Enum.Report_CashRegister
                Return CSStructure.enumMainReportKey.CashRegister
            Case MenuItemType_Enum.Report_DunningLetter
                Return CSStructure.enumMainReportKey.DunningLetter
            Case MenuItemType_Enum.Report_ProvisionReport
                Return CSStructure.enumMainReportKey.ReportProvision
            Case MenuItemType_Enum.Report_MainAgreement
                Return CSStructure.enumMainReportKey.ReportMainAgreement
            Case MenuItemType_Enum.Report_Meeting
                Return CSStructure.enumMainReportKey.ReportMeeting
            Case MenuItemType_Enum.Report_ArticleBooking
                Return CSStructure.enumMainReportKey.ReportArticleBooking

            Case MenuItemType_Enum.TextProcessing_Main
                Return CSStructure.enumMainReportKey.TextProcessingMain

            Case MenuItemType_Enum.Newsletter_Main
                Return CSStructure.enumMainReportKey.NewsletterMain
            Case MenuItemType_Enum.Newsletter_Protocol
                Return CSStructure.enumMainReportKey.NewsletterProtocol

            Case MenuItemType_Enum.System_RunningChanges_Marking
                Return CSStructure.enumMainReportKey.Marking
            Case MenuItemType_Enum.System_RunningChanges_Newsletter
                Return CSStructure.enumMainReportKey.NewsletterMain
            Case Else
                ' For any unlisted type, including Unknown, this breaks into an attached debugger.
                ' The function then leaves the Select without a Return, so the result is the
                ' enum's default value of zero.
                If Debugger.IsAttached Then Debugger.Break()
        End Select
    End Function

    ''' <summary>
    ''' Returns Nothing when Item is Nothing. The MenuArt argument applies only to this top item,
    ''' because every sub-item is built with NORMAL.
    ''' </summary>
    Public Shared Function GetCSMenuItemByClsMenuItem(ByVal Item As clsMenuItem, ByVal MenuArt As MenuArt_Enum, ByVal AcClickMenu As Action(Of Object, EventArgs, MenuItemType_Enum)) As CSMenu
        Dim NewItem As CSMenu = Nothing 'Menüeintrag der untergeordneten Ribbongruppe erzeugen

        If Item IsNot Nothing Then
            NewItem = New Controls.GroundControls.CSMenu() With {.MenuArt = MenuArt,
                                                                 .MenuItemType = Item.MenuItemArt,
                                                                 .Text = GetMenuItemTitle(Item.MenuItemArt)}
            NewItem.Enabled = Item.IsEnabled
            Dim Icon As Byte() = GetMenuItemIcon(Item.MenuItemArt)
            ' The MemoryStream stays open, because an Image created by FromStream keeps reading
            ' from its stream while the image is in use.
            If Icon IsNot Nothing Then NewItem.Image = Image.FromStream(New IO.MemoryStream(Icon))

            'Ist der übergebene Menüpunkt zu öffnen und die Aktion nicht NOTHING, dann diesen dem Click-Ereignis zuweisen
            If Item.CanOpen AndAlso AcClickMenu IsNot Nothing Then
                ' The lambda captures Item, so each click passes the sender, the event args and
                ' that item's MenuItemArt to the shared action.
                AddHandler NewItem.Click, Sub(s, e)
                                              AcClickMenu.Invoke(s, e, Item.MenuItemArt)
                                          End Sub
            End If

            'War eine Unterpunkt-Auflistung dieses Menüs hinterlegt, dann die Unterpunkte als Rückgabewert des übergebenen Menüpunktes auswerten
            If Item.SubItems IsNot Nothing AndAlso Item.SubItems.Any Then
                'Anhand des Gruppen-Indexes die  EOrderGroupen identifizieren und als Gruppen-Index im Submenü-Eintrag als Trenner hinzufügen.
                Dim ItemGroups = Item.SubItems.GroupBy(Function(i As clsMenuItem) If(i Is Nothing, Nothing, CObj(i.GroupIndex)))

                ' GroupBy keeps groups in order of first appearance. For example, group indexes
                ' 1,1,2,1 yield two groups, [1: three items] and [2: one item], so the late
                ' index-1 item joins the first group. Count and ElementAtOrDefault re-enumerate
                ' the deferred query on each pass. Nothing sub-items form their own group and add
                ' no entries.
                For i As Int32 = 0 To ItemGroups.Count - 1 Step 1
                    Dim GroupIndexItem = ItemGroups.ElementAtOrDefault(i)

                    ' A separator goes before every group except the first, so two groups produce
                    ' one separator.
                    If i > 0 Then
                        'Trennungmarke dem Submenü des CSMenu's zufügen, um den neuen Gruppenwechsel zu symbolisieren
                        NewItem.DropDownItems.Add(New ToolStripSeparator With {.BackColor = Color.Black,
                                                                               .ForeColor = Color.White})
                    End If

                    For Each Values As clsMenuItem In GroupIndexItem
                        ' The recursion depth follows the nesting of SubItems, and a Nothing
                        ' sub-item returns Nothing, which the next line skips.
                        Dim SubNewItem As CSMenu = GetCSMenuItemByClsMenuItem(Values, CSMenu.MenuArt_Enum.NORMAL, AcClickMenu)
                        If SubNewItem IsNot Nothing Then NewItem.DropDownItems.Add(SubNewItem)
                    Next
                Next
            End If
        End If

        ' Nothing when Item was Nothing; otherwise the item with its whole sub-menu tree attached.
        Return NewItem
    End Function

#End Region

End Class
