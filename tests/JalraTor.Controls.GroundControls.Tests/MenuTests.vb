Imports JalraTor.Language
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports MenuType = JalraTor.Controls.GroundControls.CSMenu.MenuItemType_Enum

''' <summary>
''' The menu model.
''' </summary>
Public Class MenuTests

    Private Shared Function Settings(Optional Licence As String = "") As CSMenu.clsMenuSettings
        Return New CSMenu.clsMenuSettings With {
            .LicenseNumber = Licence,
            .clsLicenceAuthority = New clsLicenceAuthority With {.ModuleDataCustomer = True, .ModuleDataDistributor = False},
            .UserWorkflowAuthority = New clsWorkflowUserAuthority With {.Authority_Main_MasterData = True, .Authority_Main_MasterData_Customer = False}}
    End Function

    <Fact>
    Public Sub GetMenuStruct_FiltersByLicenceModuleAndEnablesByAuthority()
        TestEnv.Init()
        Dim oItems = CSMenu.GetMenuStruct(MenuType.MasterData, Settings()).ToList()
        Dim oCustomer = oItems.Single(Function(i) i.MenuItemArt = MenuType.MasterData_Customer)
        Assert.DoesNotContain(oItems, Function(i) i.MenuItemArt = MenuType.MasterData_Distributor)
        Assert.False(oCustomer.IsEnabled)
        Assert.True(oCustomer.CanOpen)
        Assert.Equal(0, oCustomer.GroupIndex)

        Dim oSettings = Settings()
        oSettings.UserWorkflowAuthority.Authority_Main_MasterData_Customer = True
        Assert.True(CSMenu.GetMenuStruct(MenuType.MasterData, oSettings).Single(Function(i) i.MenuItemArt = MenuType.MasterData_Customer).IsEnabled)

        ' The search entry opens its sub entries instead of a mask.
        Dim oSearch = CSMenu._GetMenuStruct(MenuType.MasterData_Search, oSettings)
        Assert.False(oSearch.CanOpen)
        Assert.NotEmpty(oSearch.SubItems)
    End Sub

    <Fact>
    Public Sub GetMenuStruct_ShowsCustomerInterfacesOnlyForTheirLicenceNumber()
        TestEnv.Init()
        Dim oOther = CSMenu.GetMenuStruct(MenuType.System_Interface_Individual, Settings("0099999A"))
        Assert.DoesNotContain(oOther, Function(i) i.MenuItemArt = MenuType.System_Interface_Individual_0095815_Nordwest_Main)
        Dim oOwn = CSMenu.GetMenuStruct(MenuType.System_Interface_Individual, Settings("0095815A"))
        Assert.Contains(oOwn, Function(i) i.MenuItemArt = MenuType.System_Interface_Individual_0095815_Nordwest_Main)
        Assert.DoesNotContain(oOwn, Function(i) i.MenuItemArt = MenuType.System_Interface_Individual_00XXXXX_TorreRen_Pilot)
    End Sub

    <Fact>
    Public Sub GetCSMenuItemByClsMenuItem_MakesItemsWithCaptionIconAndClick()
        TestEnv.Init()
        Dim oStyle = JalraTor.Style.StyleSheetOptions.CSStyle
        Dim oOldIcon = oStyle.img_menu_MasterData_Customer
        oStyle.img_menu_MasterData_Customer = New Bitmap(7, 7)
        Try
            Dim oSettings = Settings()
            oSettings.UserWorkflowAuthority.Authority_Main_MasterData_Customer = True
            Dim oRoot = CSMenu._GetMenuStruct(MenuType.MasterData, oSettings)
            Dim oClicked As New List(Of MenuType)
            Dim oMenu = CSMenu.GetCSMenuItemByClsMenuItem(oRoot, CSMenu.MenuArt_Enum.MAIN, Sub(s, e, t) oClicked.Add(t))

            Assert.Equal(CSLanguageInit.CSlanguage.mnu_MasterData.Text, oMenu.Text)
            Assert.Equal(CSMenu.MenuArt_Enum.MAIN, oMenu.MenuArt)
            Dim oCustomer = oMenu.DropDownItems.OfType(Of CSMenu)().Single(Function(m) m.MenuItemType = MenuType.MasterData_Customer)
            Assert.Equal(CSLanguageInit.CSlanguage.mnu_MasterData_Customer.Text, oCustomer.Text)
            Assert.False(String.IsNullOrEmpty(oCustomer.Text))
            Assert.Equal(CSMenu.MenuArt_Enum.NORMAL, oCustomer.MenuArt)
            Assert.Equal(7, oCustomer.Image.Width)
            oCustomer.PerformClick()
            Assert.Equal({MenuType.MasterData_Customer}, oClicked.ToArray())
            ' A group change puts a separator between the entries.
            Assert.NotEmpty(oMenu.DropDownItems.OfType(Of ToolStripSeparator)())
        Finally
            oStyle.img_menu_MasterData_Customer = oOldIcon
        End Try
    End Sub

    <Fact>
    Public Sub MenuItemTitleAndIcon_AreEmptyWhereLanguageAndStyleHaveNone()
        TestEnv.Init()
        Assert.Equal("", CSMenu.GetMenuItemTitle(MenuType.Unknown))
        Assert.Null(CSMenu.GetMenuItemIcon(MenuType.Unknown))
    End Sub

    <Fact>
    Public Sub GetMenuStruct_ListsEachDataAdministrationEntryOnce()
        TestEnv.Init()
        Dim oSettings = Settings()
        oSettings.IsAdmin = True
        Dim oItems = CSMenu.GetMenuStruct(MenuType.System_DataAdministration, oSettings).ToList()
        Assert.Single(oItems, Function(i) i.MenuItemArt = MenuType.System_DataAdministration_SetDocumentNotePriceFromAllToNone)
    End Sub

End Class
