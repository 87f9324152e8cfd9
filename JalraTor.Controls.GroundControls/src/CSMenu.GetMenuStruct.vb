Imports CS.LicenceManagement.Functions
Imports CS.LicenceManagement.Structures
Imports CS.SharedFunction
Imports System.Windows.Forms

Partial Public Class CSMenu
    Inherits ToolStripMenuItem


#Region "Static Functions"

    ''' <summary>
    ''' Returns the direct children of one menu node, in display order, each with a group number.
    ''' Every call builds a new list, so the result is never Nothing. A node with no children, or
    ''' whose children are all refused by DoAppendMenuItem, gives an empty list. Pass CType(-1,
    ''' MenuItemType_Enum) to get the top-level menus.
    ''' </summary>
    Public Shared Function GetMenuStruct(MenuType As MenuItemType_Enum, MenuSettings As clsMenuSettings) As IEnumerable(Of clsMenuItem)
        ' Every branch appends to this single list, so the order of the If lines inside a Case is
        ' the order in which entries come back. The order of the Case labels themselves has no
        ' effect on the result.
        Dim result = New List(Of clsMenuItem)
        ' VB Select Case never falls through. A Case label followed straight away by another Case
        ' label runs nothing and returns the empty list. The many empty labels below mark leaf
        ' nodes; listing them keeps those values out of Case Else. To give a leaf children, it
        ' needs its own lines under its own label.
        Select Case MenuType
            ' Unknown has no children and returns an empty list.
            Case MenuItemType_Enum.Unknown
                'DoNothing();
            Case MenuItemType_Enum.MasterData
                ' Every entry uses the same pattern. DoAppendMenuItem decides, for these settings,
                ' whether the child is shown, and _GetMenuStruct only runs when it returns True,
                ' so refused children are never built. The third argument is the group number.
                ' Here Customer through Producer share group 0, Object is alone in 1, Article and
                ' ArticleInput share 2, and the three call entries at the end share 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Customer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Customer, MenuSettings, 0))
                ' Each line calls DoAppendMenuItem on its own, in line order, whatever happened on
                ' the line before. If Customer is refused and Distributor is accepted, Distributor
                ' becomes the first entry of the list and still carries 0, because a refusal never
                ' shifts the number passed on any other line.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Distributor, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Distributor, MenuSettings, 0))
                ' On every line both calls must name the same enum value. If the two were edited
                ' apart, DoAppendMenuItem would decide for one value while _GetMenuStruct built
                ' the entry for another.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Agent, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Agent, MenuSettings, 0))
                ' Customer, Distributor, Agent and Association come back in exactly this sequence
                ' among the entries that pass 0. Swapping two of these lines swaps their places in
                ' the list and changes no number.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Association, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Association, MenuSettings, 0))
                ' _GetMenuStruct sits in the Then part, so for a refused User nothing is built and
                ' nothing is added. The list only grows by one entry for each accepted line.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_User, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_User, MenuSettings, 0))
                ' Producer is the last line in this branch that passes 0. If all six address lines
                ' are accepted, the list already holds six entries numbered 0 when Object is
                ' appended with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Producer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Producer, MenuSettings, 0))
                ' Object is the only entry in group 1, which separates it from the address-type
                ' entries in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Object, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Object, MenuSettings, 1))
                ' Article and ArticleInput both use group 2, so they stay next to each other in
                ' one group.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Article, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Article, MenuSettings, 2))
                ' ArticleInput follows Article directly. If Article is refused, ArticleInput still
                ' comes back with 2 and takes the place Article would have had, right after
                ' Object.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_ArticleInput, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_ArticleInput, MenuSettings, 2))
                ' Search, EventExtern, DocumentExtern, Shop, CTI each take a group of their own,
                ' numbered 3 to 7, so every one of them forms a one-entry group.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Search, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Search, MenuSettings, 3))
                ' EventExtern passes 4. Its own label further down has no lines, so asking for
                ' EventExtern's children gives an empty list, unlike DocumentExtern on the next
                ' line.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_EventExtern, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_EventExtern, MenuSettings, 4))
                ' DocumentExtern passes 5 here, and its own branch below numbers its five children
                ' from 0 again. The numbers in each branch are local to the list that branch
                ' returns, so the 5 here does not carry over into the child list.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_DocumentExtern, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_DocumentExtern, MenuSettings, 5))
                ' Shop passes 6 and has a branch of its own with two children. Removing this line
                ' would stop MasterData from offering Shop, but a direct call with MasterData_Shop
                ' would still return Shop's children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Shop, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Shop, MenuSettings, 6))
                ' CTI is the only line passing 7. The three call lines that follow all pass 8, so
                ' CTI never shares its number with a neighbour.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_CTI, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_CTI, MenuSettings, 7))
                ' MakeCall, CallList and CallList_Archive all use group 8 and come back in this
                ' order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_MakeCall, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_MakeCall, MenuSettings, 8))
                ' CallList is the second of the three lines passing 8. If MakeCall is refused,
                ' CallList becomes the first entry with 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_CallList, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_CallList, MenuSettings, 8))
                ' The archive entry is the last child MasterData can yield. With every line
                ' accepted, MasterData returns seventeen entries, and the count drops by one for
                ' each refused line.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_CallList_Archive, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_CallList_Archive, MenuSettings, 8))
            ' Leaf values under MasterData. The Customer to ArticleInput labels carry no lines, so
            ' they return an empty list. They do not share the Search lines that follow.
            Case MenuItemType_Enum.MasterData_Customer
            ' Like the Customer label above, this label ends where the next Case begins, so asking
            ' for Distributor's children returns the list created at the top with Count 0, never
            ' Nothing.
            Case MenuItemType_Enum.MasterData_Distributor
            ' Because Agent has a label, even an empty one, it is handled here and never reaches
            ' Case Else with its debugger break.
            Case MenuItemType_Enum.MasterData_Agent
            ' To give Association children, If lines have to go between this label and the next.
            ' Lines placed under the User label would run for User instead.
            Case MenuItemType_Enum.MasterData_Association
            ' User is offered under MasterData with 0. This label only answers the question of
            ' User's own children, and here the answer is none.
            Case MenuItemType_Enum.MasterData_User
            ' Producer closes the six address values that pass 0 under MasterData. Its label
            ' yields no children.
            Case MenuItemType_Enum.MasterData_Producer
            ' Article passes 2 under MasterData. A caller asking for Article's children gets a
            ' list with Count 0.
            Case MenuItemType_Enum.MasterData_Article
            ' ArticleInput shares 2 with Article under MasterData and has no children here.
            Case MenuItemType_Enum.MasterData_ArticleInput
            ' Search is offered under MasterData with 3. Unlike the empty labels above it, this
            ' one has lines, so a call with MasterData_Search returns up to two entries.
            Case MenuItemType_Enum.MasterData_Search
                ' These two lines belong to MasterData_Search alone. Main and Article both use
                ' group 0, so the search submenu is a single group.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Search_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Search_Main, MenuSettings, 0))
                ' Search_Article follows Search_Main. If Search_Main is refused, the list holds
                ' only this entry, still with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Search_Article, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Search_Article, MenuSettings, 0))
            ' Search_Main is a leaf and is offered only under Search.
            Case MenuItemType_Enum.MasterData_Search_Main
            ' Search_Article has no children either. It and Search_Main are the only values Search
            ' can return.
            Case MenuItemType_Enum.MasterData_Search_Article
            ' MasterData offers Shop with 6. A call with MasterData_Shop runs the two lines below
            ' and returns zero, one or two entries.
            Case MenuItemType_Enum.MasterData_Shop
                ' CustomerLogin uses group 0 and ShoppingCart uses group 1, so the two shop
                ' entries end up in separate groups.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Shop_CustomerLogin, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Shop_CustomerLogin, MenuSettings, 0))
                ' If CustomerLogin is refused, ShoppingCart comes back alone with 1, and no entry
                ' with 0 is present. Numbers are literals, so nothing renumbers the list to close
                ' the gap.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_Shop_ShoppingCart, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_Shop_ShoppingCart, MenuSettings, 1))
            ' Leaf values under the shop, CTI and call nodes; none of them has children.
            Case MenuItemType_Enum.MasterData_Shop_CustomerLogin
            ' ShoppingCart is a leaf, offered only under Shop with 1.
            Case MenuItemType_Enum.MasterData_Shop_ShoppingCart
            ' MasterData offers CTI with 7. Asking for CTI's children returns an empty list.
            Case MenuItemType_Enum.MasterData_CTI
            ' CallList, its archive and MakeCall are the three values passing 8 under MasterData,
            ' and each of their labels is empty.
            Case MenuItemType_Enum.MasterData_CallList
            ' The archive value is offered only under MasterData and has no children.
            Case MenuItemType_Enum.MasterData_CallList_Archive
            ' MakeCall is the first of the three call entries under MasterData, and it is a leaf.
            Case MenuItemType_Enum.MasterData_MakeCall
            ' MasterData offers DocumentExtern with 5. This label starts the branch that returns
            ' its five possible children.
            Case MenuItemType_Enum.MasterData_DocumentExtern
                ' Billing and Booking share group 0. The two agency documents share group 1, and
                ' batch processing is alone in group 2. Inside group 0, Billing comes before
                ' Booking because its line comes first.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_DocumentExtern_Billing, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_DocumentExtern_Billing, MenuSettings, 0))
                ' Booking follows Billing with 0. If Billing is refused, Booking becomes the first
                ' entry and still carries 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_DocumentExtern_Booking, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_DocumentExtern_Booking, MenuSettings, 0))
                ' CommercialAgency opens the entries passing 1. It and the next line sit between
                ' the Billing and Booking pair and the batch entry.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgency, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgency, MenuSettings, 1))
                ' The batch processing value's name extends this one, but the batch entry is built
                ' on the next line as a sibling with its own number. This value's own label below
                ' lists no children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle, MenuSettings, 1))
                ' Batch processing is the last entry and the only one passing 2. With all five
                ' lines accepted, DocumentExtern returns five entries numbered 0, 0, 1, 1, 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing, MenuSettings, 2))
            ' Leaf values under DocumentExtern. The labels are in a different order from the If
            ' lines above, which changes nothing.
            Case MenuItemType_Enum.MasterData_DocumentExtern_Booking
            ' Billing is a leaf and is offered only under DocumentExtern with 0.
            Case MenuItemType_Enum.MasterData_DocumentExtern_Billing
            ' CommercialAgency is offered under DocumentExtern with 1 and has no children.
            Case MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgency
            ' This label's name prefixes the batch value on the next label, yet no lines here make
            ' the batch value its child.
            Case MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle
            ' The batch processing value is offered under DocumentExtern with 2 and is a leaf.
            Case MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing
            ' MasterData offers EventExtern with 4. This label is empty, so EventExtern returns no
            ' children.
            Case MenuItemType_Enum.MasterData_EventExtern
            ' Object has no children of its own.
            Case MenuItemType_Enum.MasterData_Object
            '------------------------------------
            Case MenuItemType_Enum.Report
                ' Report groups run from 0 to 9. Main and LabelMain share 0, and Constant and
                ' LabelConstant share 1. DocumentReport, Document and LabelDocument share 3, and
                ' CashRegisterReport and CashRegister share 4. Every other report has a group of
                ' its own.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_Main, MenuSettings, 0))
                ' LabelMain follows Main with the same 0, so when both are accepted they come back
                ' next to each other in this order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_LabelMain, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_LabelMain, MenuSettings, 0))
                ' Each plain report and its label counterpart share one group number, so they
                ' appear side by side.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_Constant, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_Constant, MenuSettings, 1))
                ' LabelConstant follows Constant with 1. If Constant is refused, LabelConstant is
                ' the only entry passing 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_LabelConstant, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_LabelConstant, MenuSettings, 1))
                ' Action passes 2 and is alone with that number. If only Main, Action and Meeting
                ' are accepted, Report returns three entries numbered 0, 2 and 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_Action, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_Action, MenuSettings, 2))
                ' Three document-related entries share group 3. Inside the group they keep this
                ' line order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_DocumentReport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_DocumentReport, MenuSettings, 3))
                ' Document is the middle of the three entries passing 3. If DocumentReport is
                ' refused, Document becomes the first of them.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_Document, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_Document, MenuSettings, 3))
                ' LabelDocument closes the entries passing 3. Down this branch the numbers run 0,
                ' 0, 1, 1, 2, 3, 3, 3, 4, 4 and then 5 to 9, so they never go down.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_LabelDocument, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_LabelDocument, MenuSettings, 3))
                ' Both cash register entries use group 4.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_CashRegisterReport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_CashRegisterReport, MenuSettings, 4))
                ' CashRegister follows CashRegisterReport with 4. Report_CashRegister is a
                ' different value from AdditionalApplication_CashRegister near the end.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_CashRegister, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_CashRegister, MenuSettings, 4))
                ' From here on each report has its own group, 5 to 9.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_DunningLetter, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_DunningLetter, MenuSettings, 5))
                ' ProvisionReport passes 6. Each of the numbers 5 to 9 appears on exactly one line
                ' here.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_ProvisionReport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_ProvisionReport, MenuSettings, 6))
                ' MainAgreement passes 7. A new report inserted with a number already in use joins
                ' the entries that share that number instead of standing alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_MainAgreement, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_MainAgreement, MenuSettings, 7))
                ' Meeting passes 8, and its label below has no lines, so it has no children here.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_Meeting, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_Meeting, MenuSettings, 8))
                ' ArticleBooking is the last Report child. With every line accepted, Report
                ' returns fifteen entries.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report_ArticleBooking, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report_ArticleBooking, MenuSettings, 9))
            ' Leaf values under Report; all return an empty list.
            Case MenuItemType_Enum.Report_Main
            ' LabelMain is offered under Report with 0, next to Main.
            Case MenuItemType_Enum.Report_LabelMain
            Case MenuItemType_Enum.Report_Action
            ' DocumentReport leads the three entries passing 3 under Report and has no children.
            Case MenuItemType_Enum.Report_DocumentReport
            Case MenuItemType_Enum.Report_Document
            Case MenuItemType_Enum.Report_LabelDocument
            ' DunningLetter passes 5 under Report and is a leaf.
            Case MenuItemType_Enum.Report_DunningLetter
            Case MenuItemType_Enum.Report_ProvisionReport
            ' Report_Constant is a different value from BaseSetting_Constant. That one has
            ' children further down; this one has none.
            Case MenuItemType_Enum.Report_Constant
            Case MenuItemType_Enum.Report_LabelConstant
            Case MenuItemType_Enum.Report_MainAgreement
            Case MenuItemType_Enum.Report_CashRegisterReport
            ' Report_CashRegister is a leaf, separate from AdditionalApplication_CashRegister,
            ' which has its own empty label at the end.
            Case MenuItemType_Enum.Report_CashRegister
            Case MenuItemType_Enum.Report_Meeting
            ' This is the last Report leaf label. The next label starts the TextProcessing branch.
            Case MenuItemType_Enum.Report_ArticleBooking
            '------------------------------------
            Case MenuItemType_Enum.TextProcessing
                ' TextProcessing has one possible child, in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.TextProcessing_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.TextProcessing_Main, MenuSettings, 0))
            ' Leaf value; no children.
            Case MenuItemType_Enum.TextProcessing_Main
            '------------------------------------
            Case MenuItemType_Enum.BaseSetting
                ' Licence is alone in group 0. Workflow and Constant share group 1, and
                ' ConstantSave is alone in group 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Licence, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Licence, MenuSettings, 0))
                ' Workflow opens the entries passing 1. If Licence is refused, Workflow becomes
                ' the first entry and still carries 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Workflow, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Workflow, MenuSettings, 1))
                ' BaseSetting_Constant follows Workflow with 1. Its branch below offers seven
                ' subnodes, and each of them has children of its own.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant, MenuSettings, 1))
                ' ConstantSave is alone with 2. With all four lines accepted, BaseSetting returns
                ' entries numbered 0, 1, 1, 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_ConstantSave, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_ConstantSave, MenuSettings, 2))
            ' Leaf values under BaseSetting. Constant is not among them; it has its own branch
            ' with children just below.
            Case MenuItemType_Enum.BaseSetting_Licence
            Case MenuItemType_Enum.BaseSetting_Licence_StatisticMap
            ' Workflow is a leaf, offered under BaseSetting with 1.
            Case MenuItemType_Enum.BaseSetting_Workflow
            ' Among the BaseSetting children, only this value has lines under its label. A call
            ' with BaseSetting_Constant returns up to seven entries, all passing 0.
            Case MenuItemType_Enum.BaseSetting_Constant
                ' All seven Constant subnodes use group 0, so this submenu is one group. Each of
                ' them has its own branch further down listing its children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes, MenuSettings, 0))
                ' OrganisationTypes comes second. Since all seven lines pass 0, refusing any of
                ' them only shortens the list and changes no number.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes, MenuSettings, 0))
                ' OrganisationGeneral comes third. Its own branch offers seventeen children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral, MenuSettings, 0))
                ' OrganisationLegitimate comes fourth. Its own branch offers fourteen children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate, MenuSettings, 0))
                ' GeoDefault comes fifth. Its own branch offers nine children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault, MenuSettings, 0))
                ' Templates comes sixth. Its own branch offers three children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Templates, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Templates, MenuSettings, 0))
                ' Cti is the last Constant subnode. BaseSetting_Constant_Cti is a different value
                ' from MasterData_CTI, which has no children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Cti, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Cti, MenuSettings, 0))
            ' MainTypes lists eleven children, all in group 0. Display order is exactly the order
            ' of these lines.
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes
                ' Salutation is the first MainTypes child. Every line here passes 0, so a new line
                ' inserted anywhere in this list changes only its position.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_Salutation, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_Salutation, MenuSettings, 0))
                ' EventType follows Salutation. If Salutation is refused, EventType becomes the
                ' first entry.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_EventType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_EventType, MenuSettings, 0))
                ' CommunicationType is third when both earlier lines are accepted, and its
                ' position moves up by one for each earlier refusal.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_CommunicationType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_CommunicationType, MenuSettings, 0))
                ' ContactPersonType is the fourth MainTypes child and is a leaf.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_ContactPersonType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_ContactPersonType, MenuSettings, 0))
                ' ProductType is the fifth MainTypes child and is a leaf.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_ProductType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_ProductType, MenuSettings, 0))
                ' QuantityUnit is the sixth MainTypes child and is a leaf.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_QuantityUnit, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_QuantityUnit, MenuSettings, 0))
                ' MainTypes_MainType is a child of MainTypes whose last name part echoes its
                ' parent. It is a separate value with its own empty label.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainType, MenuSettings, 0))
                ' The three MainTypeArticle lines sit together after MainType. With all eleven
                ' lines accepted, Allowance is the eighth entry.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance, MenuSettings, 0))
                ' Provision_Agency is the ninth entry when every line is accepted.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency, MenuSettings, 0))
                ' Provision_Agent differs from the line above only in its last name part, so when
                ' copying one of these lines, both arguments must be checked.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent, MenuSettings, 0))
                ' Assortment is the last MainTypes child, the eleventh entry when all lines are
                ' accepted.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_MainTypes_Assortment, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_MainTypes_Assortment, MenuSettings, 0))
            ' Leaf values under MainTypes; none has children.
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_Salutation
            ' BaseSetting_Constant_MainTypes_EventType is separate from
            ' System_RunningChanges_EventType further down, and each has its own empty label.
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_EventType
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_CommunicationType
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_ContactPersonType
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_ProductType
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_QuantityUnit
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainType
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent
            ' This is the last MainTypes leaf label. The next label begins the OrganisationTypes
            ' branch.
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_Assortment
            ' OrganisationTypes lists seventeen children, all in group 0. Their order here is
            ' their display order.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes
                ' DocumentNote is the first OrganisationTypes child. If it is refused,
                ' DocumentText takes the first place.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentNote, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentNote, MenuSettings, 0))
                ' DocumentText is the second entry when DocumentNote is accepted.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentText, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentText, MenuSettings, 0))
                ' Comment is the third OrganisationTypes child and is a leaf.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Comment, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Comment, MenuSettings, 0))
                ' CostCentre is the fourth OrganisationTypes child and is a leaf.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CostCentre, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CostCentre, MenuSettings, 0))
                ' Container is the fifth OrganisationTypes child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Container, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Container, MenuSettings, 0))
                ' DeliveryCondition is the sixth OrganisationTypes child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DeliveryCondition, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DeliveryCondition, MenuSettings, 0))
                ' OrganisationTypes_SalesTax is separate from System_DataAdministration_SalesTax
                ' and from System_RunningChanges_Article_SalesTax, and each of them has its own
                ' label.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesTax, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesTax, MenuSettings, 0))
                ' Project is the eighth OrganisationTypes child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Project, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Project, MenuSettings, 0))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Saison, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Saison, MenuSettings, 0))
                ' SalesType is the tenth OrganisationTypes child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesType, MenuSettings, 0))
                ' OrganisationTypes_HelpForSale is separate from
                ' System_RunningChanges_CustomerHelpForSale_MORE, which RunningChanges offers with
                ' 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_HelpForSale, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_HelpForSale, MenuSettings, 0))
                ' Dispatch is the twelfth OrganisationTypes child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Dispatch, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Dispatch, MenuSettings, 0))
                ' MaterialGroup is the thirteenth OrganisationTypes child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_MaterialGroup, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_MaterialGroup, MenuSettings, 0))
                ' OrganisationTypes_PaymentPractice is separate from
                ' System_RunningChanges_PaymentPractice, and both are leaves.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_PaymentPractice, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_PaymentPractice, MenuSettings, 0))
                ' This value is separate from System_Interface_CustomsTariffNumber, which
                ' Interface offers with 100.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber, MenuSettings, 0))
                ' FASAccount is a child of this constant list and is separate from the
                ' System_Interface_FAS node and its imports and exports.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_FASAccount, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_FASAccount, MenuSettings, 0))
                ' BonusBoilerplate is the seventeenth and last OrganisationTypes child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_BonusBoilerplate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_BonusBoilerplate, MenuSettings, 0))
            ' Leaf values under OrganisationTypes.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentNote
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentText
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Comment
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CostCentre
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Container
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DeliveryCondition
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesTax
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Project
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Saison
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesType
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_HelpForSale
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Dispatch
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_MaterialGroup
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_PaymentPractice
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_FASAccount
            ' This is the last OrganisationTypes leaf label. OrganisationGeneral begins on the
            ' next label.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_BonusBoilerplate
            ' OrganisationGeneral lists seventeen children, all in group 0.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral
                ' Department is the first OrganisationGeneral child. As in the other constant
                ' lists, every line passes 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Department, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Department, MenuSettings, 0))
                ' OrganisationGeneral_Trade is separate from System_RunningChanges_Trade.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Trade, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Trade, MenuSettings, 0))
                ' OrganisationGeneral_Function is separate from System_RunningChanges_Function.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Function, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Function, MenuSettings, 0))
                ' OrganisationGeneral_Group is separate from System_RunningChanges_Group and from
                ' BaseSetting_Constant_Cti_Group.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Group, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Group, MenuSettings, 0))
                ' Stock is the fifth OrganisationGeneral child and is a leaf.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Stock, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Stock, MenuSettings, 0))
                ' OrganisationGeneral_Selection is separate from System_RunningChanges_Selection.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Selection, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Selection, MenuSettings, 0))
                ' HolidayGroup differs from Cti_Holiday under the Cti node, and both are leaves.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_HolidayGroup, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_HolidayGroup, MenuSettings, 0))
                ' PrintBackGroundImage is the eighth OrganisationGeneral child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage, MenuSettings, 0))
                ' OrganisationGeneral_BoilerPlate differs from System_BoilerPlate, which System
                ' offers with 7.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_BoilerPlate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_BoilerPlate, MenuSettings, 0))
                ' OrganisationGeneral_Tour is separate from System_RunningChanges_Tour.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Tour, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Tour, MenuSettings, 0))
                ' VariantType comes directly before Variant. Both pass 0, so they stay next to
                ' each other unless one of them is refused.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_VariantType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_VariantType, MenuSettings, 0))
                ' Variant is the twelfth OrganisationGeneral child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Variant, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Variant, MenuSettings, 0))
                ' The black list and white list lines sit next to each other. Refusing one leaves
                ' the other in the same place relative to the remaining lines.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList, MenuSettings, 0))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList, MenuSettings, 0))
                ' TicketType is the fifteenth OrganisationGeneral child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_TicketType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_TicketType, MenuSettings, 0))
                ' MeansOfProduction is the sixteenth OrganisationGeneral child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_MeansOfProduction, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_MeansOfProduction, MenuSettings, 0))
                ' WorkSteps is the seventeenth and last OrganisationGeneral child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_WorkSteps, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_WorkSteps, MenuSettings, 0))
            ' Leaf values under OrganisationGeneral.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Department
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Trade
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Function
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Group
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Stock
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Selection
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_HolidayGroup
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_BoilerPlate
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Tour
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_VariantType
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Variant
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_TicketType
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_MeansOfProduction
            ' This is the last OrganisationGeneral leaf label. OrganisationLegitimate begins on
            ' the next label.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_WorkSteps
            ' OrganisationLegitimate lists fourteen children, all in group 0.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate
                ' StandardBusinessConditions is the first OrganisationLegitimate child. All
                ' fourteen lines here pass 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions, MenuSettings, 0))
                ' PrivacyInfo follows StandardBusinessConditions. If the first line is refused,
                ' PrivacyInfo leads the list.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo, MenuSettings, 0))
                ' CorporationForm is the third OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_CorporationForm, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_CorporationForm, MenuSettings, 0))
                ' Imprint is the fourth OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Imprint, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Imprint, MenuSettings, 0))
                ' ContactInfo is the fifth OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ContactInfo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ContactInfo, MenuSettings, 0))
                ' SupportInfo is the sixth OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_SupportInfo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_SupportInfo, MenuSettings, 0))
                ' RightOfWithdrawal is the seventh OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal, MenuSettings, 0))
                ' DispatchInfo is separate from OrganisationTypes_Dispatch, and both are leaves.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_DispatchInfo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_DispatchInfo, MenuSettings, 0))
                ' Text is the ninth OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Text, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Text, MenuSettings, 0))
                ' Image is the tenth OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Image, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Image, MenuSettings, 0))
                ' ShopStartTemplate is the eleventh OrganisationLegitimate child and is separate
                ' from the Templates node's children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate, MenuSettings, 0))
                ' The last three lines are category values. With all fourteen lines accepted, they
                ' are entries twelve to fourteen. This first category value is separate from the
                ' similarly named value that Interface offers with 110.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory, MenuSettings, 0))
                ' This category value is the thirteenth OrganisationLegitimate child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory, MenuSettings, 0))
                ' This category value is the last OrganisationLegitimate child, and it is separate
                ' from the similarly named value under System_Interface.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_EbayCategory, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_EbayCategory, MenuSettings, 0))
            ' Leaf values under OrganisationLegitimate.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_CorporationForm
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Imprint
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ContactInfo
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_SupportInfo
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_DispatchInfo
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Text
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Image
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory
            ' This is the last OrganisationLegitimate leaf label. The GeoDefault branch begins on
            ' the next label.
            Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_EbayCategory
            ' GeoDefault lists nine children, all in group 0. The four PostCode entries come after
            ' Currency and before Bank.
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault
                ' State is the first GeoDefault child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_State, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_State, MenuSettings, 0))
                ' GeoDefault_FederalState is separate from
                ' System_DataAdministration_SetFederalState.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_FederalState, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_FederalState, MenuSettings, 0))
                ' Language is the third GeoDefault child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Language, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Language, MenuSettings, 0))
                ' Currency is the fourth GeoDefault child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Currency, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Currency, MenuSettings, 0))
                ' The PostCode values here are BaseSetting constants. They are separate from the
                ' System_Interface_PostCode children and from the System_RunningDelete postcode
                ' entries.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCounties, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCounties, MenuSettings, 0))
                ' GovernmentDistrict follows Counties with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict, MenuSettings, 0))
                ' PostCodeCity is the seventh GeoDefault child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCity, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCity, MenuSettings, 0))
                ' PostCodeStreet is the eighth GeoDefault child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeStreet, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeStreet, MenuSettings, 0))
                ' GeoDefault_Bank is the ninth and last GeoDefault child. It is separate from
                ' System_Interface_Bank, which Interface offers with 40.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Bank, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Bank, MenuSettings, 0))
            ' Leaf values under GeoDefault. Here PostCodeCity is listed before Counties while the
            ' If lines above put Counties first. Only the If order counts.
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_State
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_FederalState
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Language
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Currency
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCity
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeStreet
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCounties
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict
            ' This is the last GeoDefault leaf label. The Templates branch begins on the next
            ' label.
            Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Bank
            ' Templates lists three children in group 0: Mail, Event, Memo.
            Case MenuItemType_Enum.BaseSetting_Constant_Templates
                ' If Mail is refused, Event and Memo come back alone, both still with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Templates_Mail, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Templates_Mail, MenuSettings, 0))
                ' Templates_Event is separate from every other EventType or Event value in this
                ' function.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Templates_Event, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Templates_Event, MenuSettings, 0))
                ' Memo is the last Templates child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Templates_Memo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Templates_Memo, MenuSettings, 0))
            ' Leaf values under Templates.
            Case MenuItemType_Enum.BaseSetting_Constant_Templates_Mail
            ' Templates_Event is a leaf.
            Case MenuItemType_Enum.BaseSetting_Constant_Templates_Event
            ' Memo is a leaf. The Cti branch begins on the next label.
            Case MenuItemType_Enum.BaseSetting_Constant_Templates_Memo
            ' Cti lists four children in group 0.
            Case MenuItemType_Enum.BaseSetting_Constant_Cti
                ' Soundfile is the first Cti child. Refusing it moves Holiday to the front.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Cti_Soundfile, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Cti_Soundfile, MenuSettings, 0))
                ' Holiday is the second Cti child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Cti_Holiday, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Cti_Holiday, MenuSettings, 0))
                ' Cti_Group is separate from OrganisationGeneral_Group and
                ' System_RunningChanges_Group.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Cti_Group, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Cti_Group, MenuSettings, 0))
                ' Redirection is the last Cti child. With all four lines accepted, Cti returns
                ' four entries numbered 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting_Constant_Cti_Redirection, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting_Constant_Cti_Redirection, MenuSettings, 0))
            ' Leaf values under Cti.
            Case MenuItemType_Enum.BaseSetting_Constant_Cti_Soundfile
            ' Holiday is a leaf under Cti.
            Case MenuItemType_Enum.BaseSetting_Constant_Cti_Holiday
            ' Cti_Group is a leaf.
            Case MenuItemType_Enum.BaseSetting_Constant_Cti_Group
            ' Redirection is a leaf. ConstantSave's empty label follows.
            Case MenuItemType_Enum.BaseSetting_Constant_Cti_Redirection
            ' ConstantSave has no children.
            Case MenuItemType_Enum.BaseSetting_ConstantSave
            '------------------------------------
            Case MenuItemType_Enum.System
                ' Most System entries take a group of their own, 0 to 11. The four
                ' SingleUserLicense entries share group 8. The last line appends one
                ' customer-specific interface node straight under System in group 12. Its children
                ' are built in its own branch among the customer-specific interfaces, not through
                ' System_Interface_Individual.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control, MenuSettings, 0))
                ' RunningProcessing passes 1. Each System line up to BoilerPlate passes a number
                ' one higher than the line before, so with all of them accepted the first eight
                ' entries are numbered 0 to 7.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing, MenuSettings, 1))
                ' RunningChanges passes 2. Its branch below offers thirty-eight entries.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges, MenuSettings, 2))
                ' RunningDelete passes 3. Its branch below offers up to nine entries.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete, MenuSettings, 3))
                ' Interface passes 4. Its branch counts its own children in tens, but that only
                ' affects the entries inside Interface, not this 4.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface, MenuSettings, 4))
                ' DataAdministration passes 5. Its branch has fifty-four lines, more than any
                ' other branch in this function.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration, MenuSettings, 5))
                ' DeleteTempPath passes 6 and has an empty label below.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DeleteTempPath, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DeleteTempPath, MenuSettings, 6))
                ' System_BoilerPlate passes 7. It is the last line whose number equals its
                ' position in the list when every line is accepted; the next line is the ninth
                ' entry but passes 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_BoilerPlate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_BoilerPlate, MenuSettings, 7))
                ' Backup, Restore, Shrink and Update form group 8 and come back in this order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_SingleUserLicenseBackup, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_SingleUserLicenseBackup, MenuSettings, 8))
                ' Restore follows Backup with 8. If Backup is refused, Restore leads the entries
                ' passing 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_SingleUserLicenseRestore, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_SingleUserLicenseRestore, MenuSettings, 8))
                ' Shrink is the third of the four lines passing 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_SingleUserLicenseShrink, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_SingleUserLicenseShrink, MenuSettings, 8))
                ' Update closes the four lines passing 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_SingleUserLicenseUpdate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_SingleUserLicenseUpdate, MenuSettings, 8))
                ' RemoteLicenseBackup passes 9, not 8, so it does not share a number with the four
                ' lines above.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RemoteLicenseBackup, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RemoteLicenseBackup, MenuSettings, 9))
                ' MORE and Design each get a group of their own, 10 and 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_MORE, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_MORE, MenuSettings, 10))
                ' Design passes 11 and has a branch of its own with three children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Design, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Design, MenuSettings, 11))
                ' This node hangs directly under System, separate from the other customer
                ' interfaces, which sit under System_Interface_Individual.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Main, MenuSettings, 12))
            ' System offers System_Control with 0. Its branch mixes System_Control values with two
            ' Mail_Protocol values.
            Case MenuItemType_Enum.System_Control
                ' Management is alone in group 0. Each mail protocol entry sits in the same group
                ' as the run it belongs to: invoicing and its protocol in 1, dunning and its
                ' protocol in 2. Billing is in 3 and IncomingPayments in 4.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_Management, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_Management, MenuSettings, 0))
                ' Invoicing passes 1, the same number its mail protocol line passes next.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_Invoicing, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_Invoicing, MenuSettings, 1))
                ' Mail_Protocol_Invoicing is offered here under System_Control, not under
                ' Mail_Protocol. Its own label near the end gives it no children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Mail_Protocol_Invoicing, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Mail_Protocol_Invoicing, MenuSettings, 1))
                ' Dunning passes 2. If Invoicing and its protocol are both refused, no entry
                ' carries 1 and the numbers jump from 0 to 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_Dunning, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_Dunning, MenuSettings, 2))
                ' This Mail_Protocol value is checked here, under System_Control. The
                ' Mail_Protocol label itself lists no children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Mail_Protocol_Dunning, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Mail_Protocol_Dunning, MenuSettings, 2))
                ' System_Control_Billing passes 3 and is a leaf.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_Billing, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_Billing, MenuSettings, 3))
                ' IncomingPayments passes 4 and is the only System_Control child with children of
                ' its own.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_IncomingPayments, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_IncomingPayments, MenuSettings, 4))
            ' Billing is a leaf. IncomingPayments, which follows, has its own children.
            Case MenuItemType_Enum.System_Control_Billing
            ' A call with System_Control_IncomingPayments returns up to six entries, numbered 0,
            ' 0, 1, 2, 2, 2 when all of them are accepted.
            Case MenuItemType_Enum.System_Control_IncomingPayments
                ' The two SEPA entries share group 0 and the edit entry is alone in 1. The three
                ' bank-file imports share group 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_IncomingPayments_SEPA, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_IncomingPayments_SEPA, MenuSettings, 0))
                ' Reserve_SEPA follows SEPA with 0. SEPA_Edit on the next line is built as a
                ' sibling despite its name, not as a child of SEPA.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_IncomingPayments_Reserve_SEPA, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_IncomingPayments_Reserve_SEPA, MenuSettings, 0))
                ' SEPA_Edit is the only entry passing 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_IncomingPayments_SEPA_Edit, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_IncomingPayments_SEPA_Edit, MenuSettings, 1))
                ' sFirm, ProfiCash and DATEV imports all use group 2, in this order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_IncomingPayments_Import_sFirm, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_IncomingPayments_Import_sFirm, MenuSettings, 2))
                ' The second bank-file import follows the first with 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_IncomingPayments_Import_ProfiCash, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_IncomingPayments_Import_ProfiCash, MenuSettings, 2))
                ' The third import closes this branch.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Control_IncomingPayments_Import_DATEV, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Control_IncomingPayments_Import_DATEV, MenuSettings, 2))
            ' Leaf values under IncomingPayments and the remaining System_Control children.
            Case MenuItemType_Enum.System_Control_IncomingPayments_SEPA
            ' SEPA is a leaf under IncomingPayments.
            Case MenuItemType_Enum.System_Control_IncomingPayments_Reserve_SEPA
            Case MenuItemType_Enum.System_Control_IncomingPayments_SEPA_Edit
            Case MenuItemType_Enum.System_Control_IncomingPayments_Import_sFirm
            Case MenuItemType_Enum.System_Control_IncomingPayments_Import_ProfiCash
            Case MenuItemType_Enum.System_Control_IncomingPayments_Import_DATEV
            ' System_Control_Management is a leaf, offered under System_Control with 0.
            Case MenuItemType_Enum.System_Control_Management
            ' System_Control_Dunning is a leaf, offered with 2.
            Case MenuItemType_Enum.System_Control_Dunning
            ' System_Control_Invoicing is a leaf, offered with 1.
            Case MenuItemType_Enum.System_Control_Invoicing
            '------------------------------------
            Case MenuItemType_Enum.System_RunningProcessing
                ' Documents, IncomingPayments and OrderArrears share group 0.
                ' AgencyMarkBillAsPayed, ArticleInventory and EventEntry take groups 1, 2 and 3.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_Documents, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_Documents, MenuSettings, 0))
                ' RunningProcessing_IncomingPayments is a different value from
                ' System_Control_IncomingPayments. This one has an empty label and no children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_IncomingPayments, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_IncomingPayments, MenuSettings, 0))
                ' OrderArrears closes the entries passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_OrderArrears, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_OrderArrears, MenuSettings, 0))
                ' This value passes 1 and is alone with that number.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_AgencyMarkBillAsPayed, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_AgencyMarkBillAsPayed, MenuSettings, 1))
                ' ArticleInventory passes 2 and is the only RunningProcessing child with children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_ArticleInventory, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_ArticleInventory, MenuSettings, 2))
                ' EventEntry passes 3. With all six lines accepted, RunningProcessing returns
                ' entries numbered 0, 0, 0, 1, 2, 3.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_EventEntry, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_EventEntry, MenuSettings, 3))
            ' Leaf values under RunningProcessing. ArticleInventory is not one of them; it has
            ' children just below.
            Case MenuItemType_Enum.System_RunningProcessing_AgencyMarkBillAsPayed
            ' Documents is a leaf, offered under RunningProcessing with 0.
            Case MenuItemType_Enum.System_RunningProcessing_Documents
            ' OrderArrears is a leaf.
            Case MenuItemType_Enum.System_RunningProcessing_OrderArrears
            ' This label sits among the leaf labels but has lines of its own, so a call with
            ' ArticleInventory returns up to two entries.
            Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory
                ' ArticleInventory has two children, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_ArticleInventory_Input, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_ArticleInventory_Input, MenuSettings, 0))
                ' The second ArticleInventory child follows Input with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory, MenuSettings, 0))
            ' Leaf values under ArticleInventory and the remaining RunningProcessing children.
            Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory_Input
            ' The advance inventory value is a leaf.
            Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory
            ' RunningProcessing_IncomingPayments is a leaf.
            Case MenuItemType_Enum.System_RunningProcessing_IncomingPayments
            ' EventEntry is a leaf. The RunningChanges branch begins on the next label.
            Case MenuItemType_Enum.System_RunningProcessing_EventEntry
            '------------------------------------
            Case MenuItemType_Enum.System_RunningChanges
                ' RunningChanges uses groups 0 to 6. Marking is alone in 0, and the bulk field
                ' changes share 1. RecordNumber, Newsletter and OnlineAccess take 2, 3 and 4. The
                ' article field changes share 5, and the two MORE entries share 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Marking, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Marking, MenuSettings, 0))
                ' Every entry from MainMatchCode through BriefCaseFolder uses group 1, so this is
                ' one long group.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_MainMatchCode, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_MainMatchCode, MenuSettings, 1))
                ' RunningChanges_MainType is separate from
                ' BaseSetting_Constant_MainTypes_MainType.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_MainType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_MainType, MenuSettings, 1))
                ' RunningChanges_Group passes 1, like the lines around it.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Group, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Group, MenuSettings, 1))
                ' RunningChanges_Trade passes 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Trade, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Trade, MenuSettings, 1))
                ' RunningChanges_Tour passes 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Tour, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Tour, MenuSettings, 1))
                ' Category passes 1. It is separate from the three customer relation Category
                ' values below.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Category, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Category, MenuSettings, 1))
                ' RunningChanges_Function passes 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Function, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Function, MenuSettings, 1))
                ' RunningChanges_Department passes 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Department, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Department, MenuSettings, 1))
                ' ToDun passes 1, like its neighbours.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_ToDun, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_ToDun, MenuSettings, 1))
                ' CalculateSalesTax passes 1 and is separate from the Article_SalesTax line
                ' passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CalculateSalesTax, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CalculateSalesTax, MenuSettings, 1))
                ' RunningChanges_PaymentPractice passes 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_PaymentPractice, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_PaymentPractice, MenuSettings, 1))
                ' Selection is the last of the twelve field lines before the customer relation
                ' lines, all passing 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Selection, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Selection, MenuSettings, 1))
                ' The Standard and Category variants are siblings of their CustomerDistributor,
                ' CustomerAgent and CustomerAssociation entries, all in group 1. They are not
                ' their children; those three values have empty labels below.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerDistributor, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerDistributor, MenuSettings, 1))
                ' The Standard variant follows its CustomerDistributor line directly. If
                ' CustomerDistributor is refused, the variant still comes back.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Standard, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Standard, MenuSettings, 1))
                ' The Category variant closes the three CustomerDistributor lines.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Category, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Category, MenuSettings, 1))
                ' CustomerAgent starts the second set of three customer relation lines.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerAgent, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerAgent, MenuSettings, 1))
                ' CustomerAgent_Standard follows CustomerAgent with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerAgent_Standard, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerAgent_Standard, MenuSettings, 1))
                ' CustomerAgent_Category follows with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerAgent_Category, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerAgent_Category, MenuSettings, 1))
                ' CustomerAssociation starts the third set of three customer relation lines.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerAssociation, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerAssociation, MenuSettings, 1))
                ' CustomerAssociation_Standard follows with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Standard, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Standard, MenuSettings, 1))
                ' CustomerAssociation_Category closes the nine customer relation lines.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Category, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Category, MenuSettings, 1))
                ' EventType and BriefCaseFolder follow the nine customer relation lines and still
                ' pass 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_EventType, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_EventType, MenuSettings, 1))
                ' BriefCaseFolder is the last line passing 1. The twenty-three lines from
                ' MainMatchCode to here all share that number.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_BriefCaseFolder, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_BriefCaseFolder, MenuSettings, 1))
                ' RecordNumber, Newsletter and OnlineAccess each form a one-entry group, numbered
                ' 2 to 4.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_RecordNumber, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_RecordNumber, MenuSettings, 2))
                ' RunningChanges_Newsletter is separate from the top-level Newsletter node and
                ' from the distribution value that Newsletter offers.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Newsletter, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Newsletter, MenuSettings, 3))
                ' OnlineAccess passes 4.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_OnlineAccess, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_OnlineAccess, MenuSettings, 4))
                ' The nine article field changes from here on all use group 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_AllowedForCashDiscount, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_AllowedForCashDiscount, MenuSettings, 5))
                ' AllowedForReduction is the second line passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_AllowedForReduction, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_AllowedForReduction, MenuSettings, 5))
                ' AllowedForAddition is the third line passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_AllowedForAddition, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_AllowedForAddition, MenuSettings, 5))
                ' Article_Price is the fourth line passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_Price, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_Price, MenuSettings, 5))
                ' ArticleInternetInfo lacks the Article_ prefix of its neighbours but still passes
                ' 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_ArticleInternetInfo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_ArticleInternetInfo, MenuSettings, 5))
                ' HandlingOfGoodsFactor is the sixth line passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_HandlingOfGoodsFactor, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_HandlingOfGoodsFactor, MenuSettings, 5))
                ' Article_SalesTax is the seventh line passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_SalesTax, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_SalesTax, MenuSettings, 5))
                ' ReorderLevel is the eighth line passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_ReorderLevel, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_ReorderLevel, MenuSettings, 5))
                ' PreferentialOrderSize is the last of the nine lines passing 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_Article_PreferentialOrderSize, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_Article_PreferentialOrderSize, MenuSettings, 5))
                ' Both MORE entries use group 6 and close the submenu.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerDistributor_MORE, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerDistributor_MORE, MenuSettings, 6))
                ' This is the last RunningChanges line. With every line accepted, RunningChanges
                ' returns thirty-eight entries.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningChanges_CustomerHelpForSale_MORE, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningChanges_CustomerHelpForSale_MORE, MenuSettings, 6))
            ' Leaf values under RunningChanges. Their order differs from the If lines above and
            ' has no effect.
            Case MenuItemType_Enum.System_RunningChanges_Marking
            ' ArticleInternetInfo is a leaf under RunningChanges.
            Case MenuItemType_Enum.System_RunningChanges_ArticleInternetInfo
            Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForCashDiscount
            Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForReduction
            Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForAddition
            Case MenuItemType_Enum.System_RunningChanges_Article_HandlingOfGoodsFactor
            Case MenuItemType_Enum.System_RunningChanges_Article_Price
            Case MenuItemType_Enum.System_RunningChanges_Article_SalesTax
            Case MenuItemType_Enum.System_RunningChanges_Article_ReorderLevel
            Case MenuItemType_Enum.System_RunningChanges_Article_PreferentialOrderSize
            ' MainMatchCode is offered with 1 and is a leaf.
            Case MenuItemType_Enum.System_RunningChanges_MainMatchCode
            Case MenuItemType_Enum.System_RunningChanges_MainType
            Case MenuItemType_Enum.System_RunningChanges_Group
            Case MenuItemType_Enum.System_RunningChanges_Trade
            Case MenuItemType_Enum.System_RunningChanges_Tour
            Case MenuItemType_Enum.System_RunningChanges_Category
            Case MenuItemType_Enum.System_RunningChanges_ToDun
            Case MenuItemType_Enum.System_RunningChanges_CalculateSalesTax
            Case MenuItemType_Enum.System_RunningChanges_Selection
            Case MenuItemType_Enum.System_RunningChanges_Function
            Case MenuItemType_Enum.System_RunningChanges_Department
            Case MenuItemType_Enum.System_RunningChanges_EventType
            Case MenuItemType_Enum.System_RunningChanges_PaymentPractice
            ' CustomerDistributor has an empty label, so its Standard and Category variants are
            ' reached only as its siblings under RunningChanges.
            Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor
            Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Standard
            Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Category
            ' CustomerAgent's label is empty as well.
            Case MenuItemType_Enum.System_RunningChanges_CustomerAgent
            Case MenuItemType_Enum.System_RunningChanges_CustomerAgent_Standard
            Case MenuItemType_Enum.System_RunningChanges_CustomerAgent_Category
            ' CustomerAssociation's label is empty as well.
            Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation
            Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Standard
            Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Category
            ' The first MORE value is a leaf, offered with 6.
            Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_MORE
            ' The second MORE value is a leaf, offered with 6.
            Case MenuItemType_Enum.System_RunningChanges_CustomerHelpForSale_MORE
            Case MenuItemType_Enum.System_RunningChanges_Newsletter
            Case MenuItemType_Enum.System_RunningChanges_OnlineAccess
            Case MenuItemType_Enum.System_RunningChanges_RecordNumber
            ' This is the last RunningChanges leaf label. The RunningDelete branch begins on the
            ' next label.
            Case MenuItemType_Enum.System_RunningChanges_BriefCaseFolder
            '---------------
            Case MenuItemType_Enum.System_RunningDelete
                ' Main, Reminder, Document and Event share group 0. The two article price
                ' deletions share 1, the two postcode deletions share 2, and MORE is alone in 3.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Main, MenuSettings, 0))
                ' Reminder follows Main with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Reminder, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Reminder, MenuSettings, 0))
                ' RunningDelete_Document follows Reminder with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Document, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Document, MenuSettings, 0))
                ' RunningDelete_Event closes the entries passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Event, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Event, MenuSettings, 0))
                ' BasePrice and SalesPrice both use group 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Article_BasePrice, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Article_BasePrice, MenuSettings, 1))
                ' SalesPrice follows BasePrice with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Article_SalesPrice, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Article_SalesPrice, MenuSettings, 1))
                ' City and Street deletions both use group 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Postcode_City, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Postcode_City, MenuSettings, 2))
                ' Postcode_Street follows Postcode_City with 2. These values are separate from the
                ' System_Interface_PostCode delete values.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_Postcode_Street, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_Postcode_Street, MenuSettings, 2))
                ' RunningDelete_MORE passes 3. With all nine lines accepted, the numbers run 0, 0,
                ' 0, 0, 1, 1, 2, 2, 3.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_RunningDelete_MORE, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_RunningDelete_MORE, MenuSettings, 3))
            ' Leaf values under RunningDelete.
            Case MenuItemType_Enum.System_RunningDelete_ArticleInternetInfo
            Case MenuItemType_Enum.System_RunningDelete_Reminder
            Case MenuItemType_Enum.System_RunningDelete_Document
            Case MenuItemType_Enum.System_RunningDelete_Event
            ' RunningDelete_Main is a leaf.
            Case MenuItemType_Enum.System_RunningDelete_Main
            Case MenuItemType_Enum.System_RunningDelete_Postcode_City
            Case MenuItemType_Enum.System_RunningDelete_Postcode_Street
            Case MenuItemType_Enum.System_RunningDelete_Article_BasePrice
            Case MenuItemType_Enum.System_RunningDelete_Article_SalesPrice
            ' RunningDelete_MORE is a leaf. The Interface branch begins on the next label.
            Case MenuItemType_Enum.System_RunningDelete_MORE
            '---------------
            Case MenuItemType_Enum.System_Interface
                ' Group numbers under Interface go in steps of ten, from 0 to 130, where other
                ' nodes count up by one. Entries with the same number are grouped together. For
                ' example, Office and OutlookContactImport both use 60. The four ArticleImport
                ' entries and ArticleImageExport use 70, and the six MainAddress entries use 90.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_GDPDU, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_GDPDU, MenuSettings, 0))
                ' FAS, EDIFACT, PostCode, Bank and TradeShow each use a group of their own: 10,
                ' 20, 30, 40 and 50.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_FAS, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_FAS, MenuSettings, 10))
                ' EDIFACT passes 20 and has a branch with one child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_EDIFACT, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_EDIFACT, MenuSettings, 20))
                ' PostCode passes 30. Its branch below offers eight lines, each import followed by
                ' its delete entry.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCode, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCode, MenuSettings, 30))
                ' System_Interface_Bank passes 40 and has an empty label.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Bank, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Bank, MenuSettings, 40))
                ' TradeShow passes 50 and has a branch with an export and an import.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_TradeShow, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_TradeShow, MenuSettings, 50))
                ' Office and OutlookContactImport share group 60.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Office, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Office, MenuSettings, 60))
                ' This contact import follows Office with 60.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_OutlookContactImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_OutlookContactImport, MenuSettings, 60))
                ' ArticleImport1 to 4 and ArticleImageExport share group 70. The Datanorm import
                ' on the next line is alone in 80.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_ArticleImport1, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_ArticleImport1, MenuSettings, 70))
                ' ArticleImport2 is the second line passing 70.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_ArticleImport2, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_ArticleImport2, MenuSettings, 70))
                ' ArticleImport3 is the third line passing 70.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_ArticleImport3, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_ArticleImport3, MenuSettings, 70))
                ' ArticleImport4 is the fourth line passing 70.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_ArticleImport4, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_ArticleImport4, MenuSettings, 70))
                ' ArticleImageExport is an export, yet it passes 70 like the four imports above,
                ' so it comes back among them.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_ArticleImageExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_ArticleImageExport, MenuSettings, 70))
                ' This import's name starts like the ArticleImport lines, but it passes 80. The
                ' number, not the name, decides which entries it sits with.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_ArticleImport_Datanorm, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_ArticleImport_Datanorm, MenuSettings, 80))
                ' The six MainAddress entries share group 90 and keep their numeric order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_MainAddress, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_MainAddress, MenuSettings, 90))
                ' MainAddress2 is the second line passing 90.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_MainAddress2, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_MainAddress2, MenuSettings, 90))
                ' MainAddress3 is the third line passing 90.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_MainAddress3, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_MainAddress3, MenuSettings, 90))
                ' MainAddress4 is the fourth line passing 90.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_MainAddress4, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_MainAddress4, MenuSettings, 90))
                ' MainAddress5 is the fifth line passing 90.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_MainAddress5, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_MainAddress5, MenuSettings, 90))
                ' MainAddress6 closes the lines passing 90.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_MainAddress6, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_MainAddress6, MenuSettings, 90))
                ' CustomsTariffNumber is alone in group 100.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_CustomsTariffNumber, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_CustomsTariffNumber, MenuSettings, 100))
                ' GoogleShopCategory, EbayCategory and EbayOrder share group 110.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_GoogleShopCategory, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_GoogleShopCategory, MenuSettings, 110))
                ' This category line is the second of three passing 110.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_EbayCategory, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_EbayCategory, MenuSettings, 110))
                ' The order line closes the three lines passing 110.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_EbayOrder, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_EbayOrder, MenuSettings, 110))

                ' GoogleShopping is alone in 120, apart from the three category and order entries
                ' in 110.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_GoogleShopping, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_GoogleShopping, MenuSettings, 120))
                ' Individual uses the highest number here, 130, so the customer-specific
                ' interfaces end the Interface submenu.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual, MenuSettings, 130))
            ' Leaf values under Interface. The labels are in no set order; only the If lines above
            ' set display order.
            Case MenuItemType_Enum.System_Interface_Office
            ' MainAddress is a leaf, offered under Interface with 90.
            Case MenuItemType_Enum.System_Interface_MainAddress
            ' MainAddress2 is a leaf.
            Case MenuItemType_Enum.System_Interface_MainAddress2
            ' MainAddress3 is a leaf.
            Case MenuItemType_Enum.System_Interface_MainAddress3
            Case MenuItemType_Enum.System_Interface_MainArticleFromExport
            ' This value is a leaf, offered under Interface with 100.
            Case MenuItemType_Enum.System_Interface_CustomsTariffNumber
            ' This category value is a leaf, offered under Interface with 110.
            Case MenuItemType_Enum.System_Interface_GoogleShopCategory
            Case MenuItemType_Enum.System_Interface_ShopRowCategory
            ' System_Interface_Bank is a leaf.
            Case MenuItemType_Enum.System_Interface_Bank
            ' PostCodeCity is offered under PostCode with 0, not directly under Interface. This
            ' label gives it no children.
            Case MenuItemType_Enum.System_Interface_PostCodeCity
            ' PostCodeStreet is offered under PostCode with 1 and has no children.
            Case MenuItemType_Enum.System_Interface_PostCodeStreet
            ' The contact import is a leaf, offered under Interface with 60.
            Case MenuItemType_Enum.System_Interface_OutlookContactImport
            ' MainAddress4 is a leaf.
            Case MenuItemType_Enum.System_Interface_MainAddress4
            ' ArticleImageExport is a leaf, offered with 70.
            Case MenuItemType_Enum.System_Interface_ArticleImageExport
            ' This category value is a leaf, offered with 110.
            Case MenuItemType_Enum.System_Interface_EbayCategory
            ' The order value is a leaf, offered with 110.
            Case MenuItemType_Enum.System_Interface_EbayOrder
            ' ArticleImport1 is a leaf.
            Case MenuItemType_Enum.System_Interface_ArticleImport1

            ' Each PostCode import shares its group with its matching delete entry: City in 0,
            ' Street in 1, Counties in 2, GovernmentDistrict in 3.
            Case MenuItemType_Enum.System_Interface_PostCode
                ' PostCodeCity passes 0, the same number as its delete entry on the next line.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCodeCity, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCodeCity, MenuSettings, 0))
                ' The city delete entry follows its import with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCode_City_Delete, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCode_City_Delete, MenuSettings, 0))
                ' PostCodeStreet passes 1 with its delete entry.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCodeStreet, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCodeStreet, MenuSettings, 1))
                ' The street delete entry follows its import with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCode_Street_Delete, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCode_Street_Delete, MenuSettings, 1))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCode_Counties, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCode_Counties, MenuSettings, 2))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCode_Counties_Delete, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCode_Counties_Delete, MenuSettings, 2))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCode_GovernmentDistrict, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCode_GovernmentDistrict, MenuSettings, 3))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_PostCode_GovernmentDistrict_Delete, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_PostCode_GovernmentDistrict_Delete, MenuSettings, 3))
            ' Leaf values under PostCode and Interface.
            Case MenuItemType_Enum.System_Interface_PostCode_City_Delete
            ' The city delete value is a leaf.
            Case MenuItemType_Enum.System_Interface_PostCode_Street_Delete
            ' Interface offers TradeShow with 50. Its label sits among leaf labels but has two
            ' lines.
            Case MenuItemType_Enum.System_Interface_TradeShow
                ' TradeShow has Export and Import, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_TradeShow_Export, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_TradeShow_Export, MenuSettings, 0))
                ' Import follows Export with 0. If Export is refused, Import comes back alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_TradeShow_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_TradeShow_Import, MenuSettings, 0))
            ' Leaf values under TradeShow and further Interface entries.
            Case MenuItemType_Enum.System_Interface_TradeShow_Export
            ' TradeShow_Import is a leaf.
            Case MenuItemType_Enum.System_Interface_TradeShow_Import
            Case MenuItemType_Enum.System_Interface_MagentoShop
            ' ArticleImport2 is a leaf, offered with 70.
            Case MenuItemType_Enum.System_Interface_ArticleImport2
            ' MainAddress5 is a leaf.
            Case MenuItemType_Enum.System_Interface_MainAddress5
            ' ArticleImport3 is a leaf.
            Case MenuItemType_Enum.System_Interface_ArticleImport3
            ' MainAddress6 is a leaf.
            Case MenuItemType_Enum.System_Interface_MainAddress6
            ' ArticleImport4 is a leaf.
            Case MenuItemType_Enum.System_Interface_ArticleImport4
            ' This import is a leaf, offered under Interface with 80.
            Case MenuItemType_Enum.System_Interface_ArticleImport_Datanorm
            ' Each customer-specific interface appears as one entry in group 0. Most have their
            ' own branch below listing their children.
            Case MenuItemType_Enum.System_Interface_Individual
                ' The order of these lines is the display order of the customer interfaces. It is
                ' not sorted by the number in the name.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Main, MenuSettings, 0))
                ' This customer interface comes second. Its branch further down offers four
                ' children: three passing 0 and the last passing 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_Main, MenuSettings, 0))
                ' This customer interface comes third. Its branch offers two document children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Main, MenuSettings, 0))
                ' This customer interface's branch offers a single child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec_Main, MenuSettings, 0))
                ' This customer interface's branch offers a single child whose value name drops
                ' the Main suffix.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia_Main, MenuSettings, 0))
                ' This customer interface's branch offers two children.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Main, MenuSettings, 0))
                ' This customer interface's branch offers two children, an order and a bill.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Main, MenuSettings, 0))
                ' This customer interface's branch offers a single document import.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0010723_Stein_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0010723_Stein_Main, MenuSettings, 0))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Main, MenuSettings, 0))
                ' This customer interface's branch offers a customer import and a document import.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_Main, MenuSettings, 0))
                ' This customer interface's branch offers an article import and an article export.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_Main, MenuSettings, 0))
                ' This customer interface's branch offers three children, numbered 0, 1, 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Main, MenuSettings, 0))
                ' This customer interface's branch offers a document import and a customer export.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Main, MenuSettings, 0))
                ' This customer interface's branch offers eight children, all passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_Main, MenuSettings, 0))
                ' This customer interface's branch offers a customer child and an article child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Main, MenuSettings, 0))
                ' This customer interface's branch offers four children, numbered 0, 0, 1, 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_talraTec_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_talraTec_Main, MenuSettings, 0))
                ' This customer interface's branch offers three children, all passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Main, MenuSettings, 0))
                ' This customer interface's branch offers two bill imports.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Main, MenuSettings, 0))
                ' This customer interface's branch offers eight children, numbered 0 five times,
                ' then 1, 1, 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Main, MenuSettings, 0))
                ' This customer interface's branch offers three children, all passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Main, MenuSettings, 0))
                ' This customer interface's branch offers a single article child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Main, MenuSettings, 0))
                ' This customer interface's branch offers a single customer import.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_Main, MenuSettings, 0))
                ' This is the last customer interface in this list, and its branch offers a single
                ' child. Every line in this list passes 0, so the interfaces can only be arranged
                ' by moving lines.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_Main, MenuSettings, 0))
            Case MenuItemType_Enum.System_Interface_Ladenzeile
            ' Interface offers this value with 120. Its label is empty and sits after the customer
            ' list, outside any customer branch.
            Case MenuItemType_Enum.System_Interface_GoogleShopping
            ' This first customer interface has four children, all in group 0.
            Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Main
                ' This is the first of the four children, and all of them pass 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Excel, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Excel, MenuSettings, 0))
                ' The second child follows with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau, MenuSettings, 0))
                ' The third child extends the name of the second, but it is built here as a
                ' sibling, not as a child of the line above.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_Bayern, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_Bayern, MenuSettings, 0))
                ' The fourth child is also a sibling of the line above it, passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_l4f, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_l4f, MenuSettings, 0))
            ' Leaf values of the customer interface above.
            Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau
            ' This child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Excel
            ' This child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_Bayern
            ' This child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_l4f
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia_Main
                ' This interface has a single child in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia, MenuSettings, 0))
            ' The single child of the interface above is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Main
                ' Order and Bill documents, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Order, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Order, MenuSettings, 0))
                ' The bill document follows the order document with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Bill, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Bill, MenuSettings, 0))
            ' The order document is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Order
            ' The bill document is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Bill
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Main
                ' The five imports share group 0. The two price imports share group 1, and the
                ' last entry is alone in group 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Customer_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Customer_Import, MenuSettings, 0))
                ' The document import is the second of the five imports passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Document_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Document_Import, MenuSettings, 0))
                ' The distributor import is the third import passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Distributor_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Distributor_Import, MenuSettings, 0))
                ' The article import is the fourth import passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Article_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Article_Import, MenuSettings, 0))
                ' The stock import closes the five imports passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Stock_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Stock_Import, MenuSettings, 0))
                ' This price import passes 1, after the five imports.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ArticlePrice_ImportFromExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ArticlePrice_ImportFromExport, MenuSettings, 1))
                ' The price list import follows with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Import_PriceList, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Import_PriceList, MenuSettings, 1))
                ' The last child passes 2 and stands alone. With all eight lines accepted, the
                ' branch returns numbers 0, 0, 0, 0, 0, 1, 1, 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ProvisionCare, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ProvisionCare, MenuSettings, 2))
            ' Leaf values of the customer interface above.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Import_PriceList
            ' The document import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Document_Import
            ' This price import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ArticlePrice_ImportFromExport
            ' The customer import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Customer_Import
            ' This child is a leaf, offered with 2.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ProvisionCare
            ' The distributor import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Distributor_Import
            ' The article import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Article_Import
            ' The stock import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Stock_Import
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_talraTec_Main
                ' Document and image export share group 0. The two tour plan entries share group
                ' 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_talraTec_Document, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_talraTec_Document, MenuSettings, 0))
                ' The image export follows the document entry with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_talraTec_HelpForSaleImageExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_talraTec_HelpForSaleImageExport, MenuSettings, 0))
                ' The tour plan export opens the entries passing 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanExport, MenuSettings, 1))
                ' The tour plan import follows the export with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanImport, MenuSettings, 1))
            ' Leaf values of the customer interface above.
            Case MenuItemType_Enum.System_Interface_Individual_talraTec_Document
            ' This image export value is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_talraTec_HelpForSaleImageExport
            ' The tour plan export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanExport
            ' The tour plan import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanImport
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Main
                ' Document import and customer export, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Document_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Document_Import, MenuSettings, 0))
                ' The customer export follows the document import with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Customer_Export, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Customer_Export, MenuSettings, 0))

            ' The document import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Document_Import
            ' The customer export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Customer_Export
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Main
                ' Two children, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_WM, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_WM, MenuSettings, 0))
                ' The second child follows the first with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Boso, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Boso, MenuSettings, 0))
            ' This child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_WM
            ' This child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Boso
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Main
                ' Customer and Article, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Customer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Customer, MenuSettings, 0))
                ' The article child follows the customer child with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Article, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Article, MenuSettings, 0))
            ' The customer child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Customer
            ' The article child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Article
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Main
                ' The article import is alone in group 0. The two document imports share group 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_ArticleImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_ArticleImport, MenuSettings, 0))
                ' The first document import opens the entries passing 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Keso_Document, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Keso_Document, MenuSettings, 1))
                ' The second document import follows with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_EiElectronics_Document, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_EiElectronics_Document, MenuSettings, 1))
            ' This document value is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Keso_Document
            ' This document value is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_EiElectronics_Document
            ' The article import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_ArticleImport
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Main
                ' Three children, all in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Customer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Customer, MenuSettings, 0))
                ' The first document child follows the customer child with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Bruckner, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Bruckner, MenuSettings, 0))
                ' The second document child closes this branch with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Nann, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Nann, MenuSettings, 0))
            ' The customer child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Customer
            ' This document child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Bruckner
            ' This document child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Nann
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_Main
                ' Import and export, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleImport, MenuSettings, 0))
                ' The article export follows the article import with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleExportGambio, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleExportGambio, MenuSettings, 0))
            ' The article import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleImport
            ' The article export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleExportGambio
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Main
                ' Order and Bill, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Order, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Order, MenuSettings, 0))
                ' The bill follows the order with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Bill, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Bill, MenuSettings, 0))
            ' The order value is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Order
            ' The bill value is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Bill
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Main
                ' Two bill imports, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon, MenuSettings, 0))
                ' The second bill import follows the first with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Bremer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Bremer, MenuSettings, 0))
            ' This bill import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon
            ' This bill import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Bremer
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_Main
                ' The two document entries and the customer import share group 0. The last entry
                ' is alone in group 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_CustomerImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_CustomerImport, MenuSettings, 0))
                ' The offering document follows the customer import with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOffering, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOffering, MenuSettings, 0))
                ' The order document follows with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOrder, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOrder, MenuSettings, 0))
                ' The last child passes 1. If the three lines above are all refused, it comes back
                ' alone with 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_BAZ, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_BAZ, MenuSettings, 1))
            ' This child is a leaf, offered with 1.
            Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_BAZ
            ' The order document is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOrder
            ' The offering document is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOffering
            ' The customer import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_CustomerImport
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_Main
                ' Eight children, all in group 0, shown in this order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImport, MenuSettings, 0))
                ' The first import-from-export line follows the article import with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport, MenuSettings, 0))
                ' The second import-from-export line follows with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport2, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport2, MenuSettings, 0))
                ' The fourth article import line follows with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportYatego, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportYatego, MenuSettings, 0))
                ' The price import is the fifth child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport, MenuSettings, 0))
                ' The external price import follows the price import it extends, as a sibling with
                ' 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport_Extern, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport_Extern, MenuSettings, 0))
                ' The stock adjustment is the seventh child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_MapcoArticleStockAdjustment, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_MapcoArticleStockAdjustment, MenuSettings, 0))
                ' The distribution entry is the eighth and last child.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ExistingArticleDistribution, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ExistingArticleDistribution, MenuSettings, 0))
            ' Leaf values of the customer interface above.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport
            ' This import value is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport2
            ' This import value is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportYatego
            ' The price import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport
            ' The external price import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport_Extern
            ' The article import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImport
            ' The stock adjustment is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_MapcoArticleStockAdjustment
            ' The distribution entry is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ExistingArticleDistribution
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Main
                ' Three children, all in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Customer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Customer, MenuSettings, 0))
                ' The document child follows the customer child with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document, MenuSettings, 0))
                ' The second document child extends the first one's name, but it is built here as
                ' its sibling.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document_Keso, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document_Keso, MenuSettings, 0))
            ' The customer child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Customer
            ' The document child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document
            ' The second document child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document_Keso
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Main
                ' A single child in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Article, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Article, MenuSettings, 0))
            ' The article child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Article
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec_Main
                ' A single child in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec, MenuSettings, 0))
            ' The single child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_Main
                ' A single child in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_CustomerImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_CustomerImport, MenuSettings, 0))
            ' The customer import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_CustomerImport
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_Main
                ' A single child in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_ArticleCustomerList, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_ArticleCustomerList, MenuSettings, 0))
            ' The single child is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_ArticleCustomerList
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Main
                ' This interface uses groups 0 to 17. The four segment export variants share 2,
                ' the two year plan exports share 4, and export and history share 5. The six
                ' object and overview exports share 6, and the two payment entries share 7. The
                ' three OPOS and calculation entries share 9, the credits share 10, and the two
                ' master list variants share 11. The sales control pair shares 12, and the five
                ' pilot entries share 14. Every other entry is alone in its group.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticExport, MenuSettings, 0))
                ' The bill statistic export passes 1 and is alone with that number.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticBillExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticBillExport, MenuSettings, 1))
                ' The plain segment export opens the four lines passing 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport, MenuSettings, 2))
                ' NoSegment, NoDate and NoSegmentNoDate join the plain segment export in group 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegment, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegment, MenuSettings, 2))
                ' The NoDate variant is the third line passing 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoDate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoDate, MenuSettings, 2))
                ' The NoSegmentNoDate variant closes the lines passing 2.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegmentNoDate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegmentNoDate, MenuSettings, 2))
                ' The agent export passes 3 and stands alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementAgentExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementAgentExport, MenuSettings, 3))
                ' The year plan export opens the lines passing 4.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExport, MenuSettings, 4))
                ' This master list variant shares 4 with the year plan export. It does not share a
                ' number with MasterList, which passes 8, or with the two master list variants
                ' passing 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExportMasterList, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExportMasterList, MenuSettings, 4))
                ' ProvisionExport passes 5 and is separate from Report_ProvisionReport.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ProvisionExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ProvisionExport, MenuSettings, 5))
                ' The history export follows ProvisionExport with 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_HistoryExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_HistoryExport, MenuSettings, 5))
                ' ObjectExport, the four overview variants and SegmentAgentCustomerExport all use
                ' group 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ObjectExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ObjectExport, MenuSettings, 6))
                ' The first overview variant follows ObjectExport with 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExport, MenuSettings, 6))
                ' The overview variant without agents follows with 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportWithOutAgents, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportWithOutAgents, MenuSettings, 6))
                ' The extended overview variant follows with 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportExtended, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportExtended, MenuSettings, 6))
                ' The overall overview variant follows with 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportOverall, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportOverall, MenuSettings, 6))
                ' The segment agent customer export closes the six lines passing 6.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SegmentAgentCustomerExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SegmentAgentCustomerExport, MenuSettings, 6))
                ' OverduePayments shares 7 with CommissionStop. LatePayment_Export passes 13 and
                ' is not next to it.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverduePayments, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverduePayments, MenuSettings, 7))
                ' CommissionStop follows OverduePayments with 7.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionStop, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionStop, MenuSettings, 7))
                ' MasterList passes 8 and stands alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterList, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterList, MenuSettings, 8))
                ' OPOS passes 9.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS, MenuSettings, 9))
                ' The OPOS overview follows OPOS with 9.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS_Overview, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS_Overview, MenuSettings, 9))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_DocumentEndCalculateExport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_DocumentEndCalculateExport, MenuSettings, 9))
                ' Credits opens the lines passing 10.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Credits, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Credits, MenuSettings, 10))
                ' BillCredits follows Credits with 10.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_BillCredits, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_BillCredits, MenuSettings, 10))
                ' This master list variant opens the lines passing 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListAtLastQuitDate, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListAtLastQuitDate, MenuSettings, 11))
                ' The second master list variant follows with 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListStorno, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListStorno, MenuSettings, 11))
                ' The export of this sales control pair opens the lines passing 12.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Export, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Export, MenuSettings, 12))
                ' The import of this sales control pair follows with 12.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Import, MenuSettings, 12))
                ' LatePayment_Export passes 13 and stands alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_LatePayment_Export, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_LatePayment_Export, MenuSettings, 13))
                ' Pilot and its four edit variants share group 14. ProvisionMaintenance on the
                ' following line is alone in 15.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Pilot, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Pilot, MenuSettings, 14))
                ' PilotEdit follows Pilot with 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEdit, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEdit, MenuSettings, 14))
                ' The read-only edit variant follows with 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditReadOnly, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditReadOnly, MenuSettings, 14))
                ' The team leader edit variant follows with 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeader, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeader, MenuSettings, 14))
                ' The read-only team leader variant closes the lines passing 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeaderReadOnly, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeaderReadOnly, MenuSettings, 14))
                ' With every line accepted, this entry is the thirty-sixth in the list.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditProvisionMaintenance, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditProvisionMaintenance, MenuSettings, 15))
                ' UserAgent_Export passes 16 and stands alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_UserAgent_Export, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_UserAgent_Export, MenuSettings, 16))
                ' This is the last line and passes 17, the highest number in this branch. With
                ' every line accepted, the branch returns thirty-eight entries.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ArticleInserted_Export, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ArticleInserted_Export, MenuSettings, 17))
            ' Leaf values of the interface above. They are split across this block and the block
            ' after the next two interfaces; label order has no effect.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticExport
            ' The bill statistic export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticBillExport
            ' The segment export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport
            ' The agent export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementAgentExport
            ' The history export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_HistoryExport
            ' The NoSegment variant is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegment
            ' The NoDate variant is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoDate
            ' The NoSegmentNoDate variant is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegmentNoDate
            ' ProvisionExport is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ProvisionExport
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0010723_Stein_Main
                ' A single child in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0010723_Stein_DocumentImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0010723_Stein_DocumentImport, MenuSettings, 0))
            ' The document import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0010723_Stein_DocumentImport
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_Main
                ' Customer and document imports, both in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_CustomerImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_CustomerImport, MenuSettings, 0))
                ' The document import follows the customer import with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_DocumentImport, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_DocumentImport, MenuSettings, 0))
            ' The customer import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_CustomerImport
            ' The document import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_DocumentImport
            '----------------
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ObjectExport
            ' This block continues the leaf labels of the customer interface that System offers
            ' with 12. Its parent branch sits well above, near the other customer interfaces.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverduePayments
            ' CommissionStop is a leaf of that interface.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionStop
            ' The year plan export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExport
            ' This master list variant is a leaf, offered with 4.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExportMasterList
            ' MasterList is a leaf, offered with 8.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterList
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculation
            ' UserAgent_Export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_UserAgent_Export
            ' ArticleInserted_Export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ArticleInserted_Export
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculationDataClean
            ' OPOS is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS
            ' The OPOS overview is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS_Overview
            ' Pilot is a leaf, despite the four edit variants offered next to it.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Pilot
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CustomerWithOpenAgreements
            ' PilotEdit is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEdit
            ' The team leader edit variant is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeader
            ' Credits is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Credits
            ' This provision maintenance value is a leaf, offered with 15.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditProvisionMaintenance
            ' The read-only edit variant is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditReadOnly
            ' The read-only team leader variant is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeaderReadOnly
            ' The overview export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExport
            ' The overview without agents is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportWithOutAgents
            ' The extended overview is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportExtended
            ' The overall overview is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportOverall
            ' The segment agent customer export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SegmentAgentCustomerExport
            ' This master list variant is a leaf, offered with 11.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListAtLastQuitDate
            ' This master list variant is a leaf, offered with 11.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListStorno
            ' BillCredits is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_BillCredits
            ' The sales control export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Export
            ' The sales control import is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Import
            ' LatePayment_Export is a leaf.
            Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_LatePayment_Export
            '------------
            Case MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Main
            Case MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Document_Import_Gwinner

            Case MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_Main
            Case MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_DocumentImport
            Case MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_EventImport

            '------------
            Case MenuItemType_Enum.System_DataAdministration
                ' DataAdministration uses group numbers 0 to 22. The numbers set grouping only.
                ' The entry order is the order of these lines.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SalesTax, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SalesTax, MenuSettings, 0))
                ' NetGrossCalculator follows SalesTax with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_NetGrossCalculator, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_NetGrossCalculator, MenuSettings, 0))
                ' DeleteDoubleWorkflowEntrys is alone in group 1. The next entry uses group 3.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_DeleteDoubleWorkflowEntrys, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_DeleteDoubleWorkflowEntrys, MenuSettings, 1))
                ' SetEventSearchText passes 3. No line in this branch passes 2, so the numbers
                ' jump from 1 to 3 even when every line is accepted.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetEventSearchText, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetEventSearchText, MenuSettings, 3))
                ' From here to SetAddressDataToMain, each entry is alone in its group, numbered 4
                ' to 9.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_CustomerSub_SetFirstEntryToStandard, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_CustomerSub_SetFirstEntryToStandard, MenuSettings, 4))
                ' SetStockNullToStock passes 5.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetStockNullToStock, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetStockNullToStock, MenuSettings, 5))
                ' SetFederalState passes 6 and is separate from GeoDefault_FederalState.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetFederalState, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetFederalState, MenuSettings, 6))
                ' This address entry passes 7.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetAddressBill_DistributionToPost, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetAddressBill_DistributionToPost, MenuSettings, 7))
                ' SetReportDocumentCopy passes 8.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetReportDocumentCopy, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetReportDocumentCopy, MenuSettings, 8))
                ' SetAddressDataToMain is the only child here with children of its own, listed in
                ' its branch below.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain, MenuSettings, 9))

                ' SetArticleStock is alone in group 10. The six article and shop entries that
                ' follow share group 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetArticleStock, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetArticleStock, MenuSettings, 10))
                ' SetMailAddressToShopLogin opens the six lines passing 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetMailAddressToShopLogin, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetMailAddressToShopLogin, MenuSettings, 11))
                ' SetArticlePictureAsStandard follows with 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetArticlePictureAsStandard, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetArticlePictureAsStandard, MenuSettings, 11))
                ' ScaleArticlePicture follows with 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ScaleArticlePicture, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ScaleArticlePicture, MenuSettings, 11))
                ' The gross-from-net price entry follows with 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetArticleGrossPreisFromNetPrice, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetArticleGrossPreisFromNetPrice, MenuSettings, 11))
                ' The net-from-gross price entry follows with 11, right after its counterpart.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetArticleNetPreisFromGrossPrice, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetArticleNetPreisFromGrossPrice, MenuSettings, 11))
                ' The delivery time entry closes the lines passing 11.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetArticleDeliveryTimeFromStockInfoToInternetInfo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetArticleDeliveryTimeFromStockInfoToInternetInfo, MenuSettings, 11))

                ' The three bank connection entries share group 12.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetIbanBic, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetIbanBic, MenuSettings, 12))
                ' SetBankConnectionState follows SetIbanBic with 12.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetBankConnectionState, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetBankConnectionState, MenuSettings, 12))
                ' SetBankConnectionAsStandard closes the three lines passing 12.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetBankConnectionAsStandard, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetBankConnectionAsStandard, MenuSettings, 12))
                ' This deletion entry is alone in group 13.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_DeleteDocumentWithoutConnectToCustomer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_DeleteDocumentWithoutConnectToCustomer, MenuSettings, 13))
                ' The following entries use group 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_TakeOverDocumentProcedure, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_TakeOverDocumentProcedure, MenuSettings, 14))
                ' SetIncomingPaymentTrigger follows with 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetIncomingPaymentTrigger, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetIncomingPaymentTrigger, MenuSettings, 14))
                ' SetCostAllocation follows with 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetCostAllocation, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetCostAllocation, MenuSettings, 14))
                ' SetCategoryPriceFrom1To0 follows with 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetCategoryPriceFrom1To0, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetCategoryPriceFrom1To0, MenuSettings, 14))
                ' SetDocumentNotePriceFromAllToNone closes the lines passing 14.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetDocumentNotePriceFromAllToNone, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetDocumentNotePriceFromAllToNone, MenuSettings, 14))


                ' These two entries are alone in groups 15 and 16.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_0001952, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_0001952, MenuSettings, 15))
                ' This entry passes 16 and stands alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_0006442, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_0006442, MenuSettings, 16))

                ' ddr, Msc and tbu use groups 17, 18 and 19.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ddr, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ddr, MenuSettings, 17))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_Msc, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_Msc, MenuSettings, 18))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_tbu, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_tbu, MenuSettings, 19))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_Rso, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_Rso, MenuSettings, 18))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_DorlazaEvrevoLocationSettings, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_DorlazaEvrevoLocationSettings, MenuSettings, 18))
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_DorlazaSycnLocationLicenseSettings, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_DorlazaSycnLocationLicenseSettings, MenuSettings, 18))

                ' ExportCity and the sixteen ExportStreet_FederalState entries all use group 20,
                ' making one group of seventeen entries in numeric order.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportCity, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportCity, MenuSettings, 20))
                ' This is the first of sixteen ExportStreet lines. All of them pass 20, so they
                ' come back in the order written, from 01 to 16.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_01, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_01, MenuSettings, 20))
                ' ExportStreet 02 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_02, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_02, MenuSettings, 20))
                ' ExportStreet 03 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_03, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_03, MenuSettings, 20))
                ' ExportStreet 04 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_04, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_04, MenuSettings, 20))
                ' ExportStreet 05 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_05, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_05, MenuSettings, 20))
                ' ExportStreet 06 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_06, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_06, MenuSettings, 20))
                ' ExportStreet 07 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_07, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_07, MenuSettings, 20))
                ' ExportStreet 08 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_08, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_08, MenuSettings, 20))
                ' ExportStreet 09 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_09, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_09, MenuSettings, 20))
                ' ExportStreet 10 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_10, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_10, MenuSettings, 20))
                ' ExportStreet 11 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_11, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_11, MenuSettings, 20))
                ' ExportStreet 12 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_12, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_12, MenuSettings, 20))
                ' ExportStreet 13 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_13, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_13, MenuSettings, 20))
                ' ExportStreet 14 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_14, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_14, MenuSettings, 20))
                ' ExportStreet 15 passes 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_15, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_15, MenuSettings, 20))
                ' ExportStreet 16 closes the seventeen lines passing 20.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_16, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_16, MenuSettings, 20))
                ' Both agreement entries share group 21. IconScale on the following line is alone
                ' in 22 and ends the submenu.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_0091029_SetAgreementNumber, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_0091029_SetAgreementNumber, MenuSettings, 21))
                ' SetAgentInAgreement follows SetAgreementNumber with 21.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_0091029_SetAgentInAgreement, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_0091029_SetAgentInAgreement, MenuSettings, 21))
                ' IconScale is the last DataAdministration line.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_IconScale, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_IconScale, MenuSettings, 22))
            ' Leaf values under DataAdministration. The labels are in a different order from the
            ' If lines above, which has no effect.
            Case MenuItemType_Enum.System_DataAdministration_SalesTax
            ' NetGrossCalculator is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_NetGrossCalculator
            ' DeleteDoubleWorkflowEntrys is a leaf, offered with 1.
            Case MenuItemType_Enum.System_DataAdministration_DeleteDoubleWorkflowEntrys
            ' SetArticlePictureAsStandard is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetArticlePictureAsStandard
            ' ScaleArticlePicture is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_ScaleArticlePicture
            Case MenuItemType_Enum.System_DataAdministration_SetStockAsStandard
            Case MenuItemType_Enum.System_DataAdministration_StockCalculationTrigger
            ' SetCostAllocation is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetCostAllocation
            ' SetIbanBic is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetIbanBic
            ' ddr is a leaf, offered with 17.
            Case MenuItemType_Enum.System_DataAdministration_ddr

            ' The gross-from-net price entry is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetArticleGrossPreisFromNetPrice
            ' The net-from-gross price entry is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetArticleNetPreisFromGrossPrice
            ' SetMailAddressToShopLogin is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetMailAddressToShopLogin
            ' SetCategoryPriceFrom1To0 is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetCategoryPriceFrom1To0
            ' SetDocumentNotePriceFromAllToNone is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetDocumentNotePriceFromAllToNone
            ' This deletion entry is a leaf, offered with 13.
            Case MenuItemType_Enum.System_DataAdministration_DeleteDocumentWithoutConnectToCustomer
            ' SetIncomingPaymentTrigger is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetIncomingPaymentTrigger
            ' ExportCity is a leaf, offered with 20.
            Case MenuItemType_Enum.System_DataAdministration_ExportCity
            ' The ExportStreet labels that follow are all leaves.
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_01
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_02
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_03
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_04
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_05
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_06
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_07
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_08
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_09
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_10
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_11
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_12
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_13
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_14
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_15
            Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_16
            ' TakeOverDocumentProcedure is a leaf, offered with 14.
            Case MenuItemType_Enum.System_DataAdministration_TakeOverDocumentProcedure
            ' Msc is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_Msc
            Case MenuItemType_Enum.System_DataAdministration_Rso

            Case MenuItemType_Enum.System_DataAdministration_DorlazaEvrevoLocationSettings
            Case MenuItemType_Enum.System_DataAdministration_DorlazaSycnLocationLicenseSettings

            ' SetEventSearchText is a leaf, offered with 3.
            Case MenuItemType_Enum.System_DataAdministration_SetEventSearchText
            ' SetStockNullToStock is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetStockNullToStock
            ' SetAgreementNumber is a leaf, offered with 21.
            Case MenuItemType_Enum.System_DataAdministration_0091029_SetAgreementNumber
            ' SetAgentInAgreement is a leaf, offered with 21.
            Case MenuItemType_Enum.System_DataAdministration_0091029_SetAgentInAgreement
            ' The customer sub entry is a leaf, offered with 4.
            Case MenuItemType_Enum.System_DataAdministration_CustomerSub_SetFirstEntryToStandard
            ' SetFederalState is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetFederalState
            ' SetReportDocumentCopy is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetReportDocumentCopy
            ' This label has lines even though it sits among the leaf labels. Each label before it
            ' ends its own block where this one begins.
            Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain
                ' SetAddressDataToMain has two children, Customer and Distributor, both in group
                ' 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Customer, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Customer, MenuSettings, 0))
                ' Distributor follows Customer with 0. If Customer is refused, Distributor comes
                ' back alone.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Distributor, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Distributor, MenuSettings, 0))
            ' Leaf values under SetAddressDataToMain and the rest of DataAdministration.
            Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Customer
            ' The distributor entry under SetAddressDataToMain is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Distributor
            ' This address entry is a leaf, offered with 7.
            Case MenuItemType_Enum.System_DataAdministration_SetAddressBill_DistributionToPost
            ' SetArticleStock is a leaf, offered with 10.
            Case MenuItemType_Enum.System_DataAdministration_SetArticleStock
            Case MenuItemType_Enum.System_DataAdministration_ChangeStorageToBillPosWithoutDelivery
            ' SetBankConnectionAsStandard is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetBankConnectionAsStandard
            ' SetBankConnectionState is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetBankConnectionState
            ' tbu is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_tbu
            ' The delivery time entry is a leaf.
            Case MenuItemType_Enum.System_DataAdministration_SetArticleDeliveryTimeFromStockInfoToInternetInfo
            ' This entry is a leaf, offered with 15.
            Case MenuItemType_Enum.System_DataAdministration_0001952
            ' IconScale is a leaf, offered with 22.
            Case MenuItemType_Enum.System_DataAdministration_IconScale
            ' This entry is a leaf, offered with 16.
            Case MenuItemType_Enum.System_DataAdministration_0006442

            '---------------
            Case MenuItemType_Enum.System_DeleteTempPath
            ' Leaf values under System; none has children.
            Case MenuItemType_Enum.System_BoilerPlate
            ' SingleUserLicenseBackup is a leaf, offered under System with 8.
            Case MenuItemType_Enum.System_SingleUserLicenseBackup
            ' Restore is a leaf.
            Case MenuItemType_Enum.System_SingleUserLicenseRestore
            ' Shrink is a leaf.
            Case MenuItemType_Enum.System_SingleUserLicenseShrink
            ' Update is a leaf.
            Case MenuItemType_Enum.System_SingleUserLicenseUpdate
            ' System_MORE is a leaf, offered with 10.
            Case MenuItemType_Enum.System_MORE
            '---------------
            Case MenuItemType_Enum.System_Interface_GDPDU
                ' GDPDU has one child, the export, in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_GDPDU_Export, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_GDPDU_Export, MenuSettings, 0))
            ' The GDPDU export is a leaf.
            Case MenuItemType_Enum.System_Interface_GDPDU_Export
            '------------
            Case MenuItemType_Enum.System_Interface_FAS
                ' The two FAS imports share group 0 and the two exports share group 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_FAS_Import_Account, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_FAS_Import_Account, MenuSettings, 0))
                ' The debitor adjustment import follows the account import with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_FAS_Import_DebitorAdjustment, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_FAS_Import_DebitorAdjustment, MenuSettings, 0))
                ' The debitor export opens the lines passing 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_FAS_Export_Debitor, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_FAS_Export_Debitor, MenuSettings, 1))
                ' The booking export closes this branch. With all four lines accepted, the numbers
                ' are 0, 0, 1, 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_FAS_Export_Booking, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_FAS_Export_Booking, MenuSettings, 1))
            ' Leaf values under FAS.
            Case MenuItemType_Enum.System_Interface_FAS_Import_Account
            ' The account import is a leaf.
            Case MenuItemType_Enum.System_Interface_FAS_Export_Debitor
            ' The booking export is a leaf.
            Case MenuItemType_Enum.System_Interface_FAS_Export_Booking
            ' The debitor adjustment import is a leaf.
            Case MenuItemType_Enum.System_Interface_FAS_Import_DebitorAdjustment
            '------------
            Case MenuItemType_Enum.System_Interface_EDIFACT
                ' EDIFACT has one child, the import, in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Interface_EDIFACT_Import, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Interface_EDIFACT_Import, MenuSettings, 0))
            ' The EDIFACT import is a leaf.
            Case MenuItemType_Enum.System_Interface_EDIFACT_Import
            '---------------
            Case MenuItemType_Enum.System_RemoteLicenseBackup
            '---------------
            Case MenuItemType_Enum.System_Design
                ' The three designs share group 0, so they form one block.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Design_Standard, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Design_Standard, MenuSettings, 0))
                ' Black follows Standard with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Design_Black, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Design_Black, MenuSettings, 0))
                ' The third design passes 0 as well and closes the Design branch.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System_Design_0091029A, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System_Design_0091029A, MenuSettings, 0))
            ' Leaf values under Design.
            Case MenuItemType_Enum.System_Design_0091029A
            ' Design_Standard is a leaf.
            Case MenuItemType_Enum.System_Design_Standard
            ' Design_Black is a leaf.
            Case MenuItemType_Enum.System_Design_Black
            '------------------------------------
            Case MenuItemType_Enum.AdditionalApplication
                ' AdditionalApplication has one child, in group 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.AdditionalApplication_CashRegister, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.AdditionalApplication_CashRegister, MenuSettings, 0))
            ' AdditionalApplication_CashRegister is a leaf and is separate from
            ' Report_CashRegister.
            Case MenuItemType_Enum.AdditionalApplication_CashRegister
            '------------------------------------
            Case MenuItemType_Enum.Help
                ' Each Help entry is alone in its group, 0 to 2, so the three are kept apart.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Help_Versioninfo, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Help_Versioninfo, MenuSettings, 0))
                ' Info passes 1. If Versioninfo is refused, Info leads the list but keeps 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Help_Info, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Help_Info, MenuSettings, 1))
                ' Support passes 2 and closes the Help branch.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Help_Support, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Help_Support, MenuSettings, 2))
            ' Leaf values under Help.
            Case MenuItemType_Enum.Help_Info
            ' Help_Versioninfo is a leaf.
            Case MenuItemType_Enum.Help_Versioninfo
            ' Help_Support is a leaf.
            Case MenuItemType_Enum.Help_Support
            '------------------------------------
            Case MenuItemType_Enum.Newsletter
                ' Main and Protocol share group 0. The distribution entry is alone in group 1.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Newsletter_Main, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Newsletter_Main, MenuSettings, 0))
                ' Protocol follows Main with 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Newsletter_Protocol, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Newsletter_Protocol, MenuSettings, 0))
                ' The distribution entry passes 1. Its value sits under Newsletter here and is
                ' separate from System_RunningChanges_Newsletter.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Newsletter_RunningChanges_NewsletterDistribution, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Newsletter_RunningChanges_NewsletterDistribution, MenuSettings, 1))
            ' Leaf values under Newsletter.
            Case MenuItemType_Enum.Newsletter_Main
            ' Newsletter_Protocol is a leaf.
            Case MenuItemType_Enum.Newsletter_Protocol
            ' The distribution entry is a leaf.
            Case MenuItemType_Enum.Newsletter_RunningChanges_NewsletterDistribution
            '----------------
            Case MenuItemType_Enum.Mail_Protocol
            ' Mail_Protocol gives no children here. Its two child values are offered under
            ' System_Control instead.
            Case MenuItemType_Enum.Mail_Protocol_Invoicing
            ' Mail_Protocol_Dunning is a leaf, offered under System_Control with 2.
            Case MenuItemType_Enum.Mail_Protocol_Dunning
            '----------------
            Case MenuItemType_Enum.End


            ' -1 serves as the root key: asking for it returns the top-level menus. They all use
            ' group 0, in the order of these lines. Newsletter comes between TextProcessing and
            ' BaseSetting here, even though its Case sits after Help.
            Case CType(-1, MenuItemType_Enum)
                ' MasterData is the first top-level menu. If it is refused, Report leads the list.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.MasterData, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.MasterData, MenuSettings, 0))
                ' Report is the second top-level menu and passes 0 like every top-level line.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Report, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Report, MenuSettings, 0))
                ' TextProcessing is the third top-level menu.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.TextProcessing, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.TextProcessing, MenuSettings, 0))
                ' Newsletter is the fourth top-level menu, offered between TextProcessing and
                ' BaseSetting.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Newsletter, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Newsletter, MenuSettings, 0))
                ' BaseSetting is the fifth top-level menu.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.BaseSetting, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.BaseSetting, MenuSettings, 0))
                ' System is the sixth top-level menu, and its branch yields up to fourteen
                ' entries.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.System, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.System, MenuSettings, 0))
                ' AdditionalApplication is the seventh top-level menu.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.AdditionalApplication, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.AdditionalApplication, MenuSettings, 0))
                ' Help is the eighth top-level menu. With every line here accepted, the root call
                ' returns nine entries, all passing 0.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.Help, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.Help, MenuSettings, 0))
                ' End is the last top-level entry and has no children; it appears only if
                ' DoAppendMenuItem accepts it.
                If CSMenu.DoAppendMenuItem(MenuItemType_Enum.End, MenuSettings) Then result.Add(CSMenu._GetMenuStruct(MenuItemType_Enum.End, MenuSettings, 0))
            ' Any value with no label above lands here. Without a debugger it returns the empty
            ' list like a leaf does.
            Case Else
                ' Stops only when a debugger is attached, so an unlisted value is noticed while
                ' testing. Runs without a debugger are not affected.
                If Diagnostics.Debugger.IsAttached Then Diagnostics.Debugger.Break()
        End Select

        ' Each call returns its own new List as IEnumerable. Changes a caller makes to it through
        ' a cast do not affect other calls.
        Return result
    End Function

#End Region

End Class
