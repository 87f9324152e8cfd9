' Converts list and grid appearance settings into one WPF Style and adds it to a
' ResourceDictionary supplied by the caller. The settings are kept as System.Drawing colors, fonts
' and images. LoadStyle builds a base style from ListView_Enabled and adds triggers for the
' disabled and focused states. It also nests implicit styles for DataGridRow, DataGridCell and
' DataGridColumnHeader in that style's own Resources, so grid parts inside the styled control use
' them. The brush, font and scaling helpers it calls are inherited from CSStyle. Scale replaces
' fonts in place and setters capture values when LoadStyle runs, so scaling and property changes
' must happen before LoadStyle to be reflected.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports JalraTor.Style

Namespace Style

''' <summary>
''' The Serializable attribute lets the runtime's formatter-based serialization write out this
''' instance's fields, including the default style objects, colors, fonts and images set up below.
''' </summary>
<System.Serializable()> _
Public Class CSListViewStyle
    Inherits CSStyle(Of JalraTor.Style.ItemStyle, JalraTor.Style.TextStyle)

#Region "Declarations Resource Key's"
#Region "ListView"
    ''' <summary>
    ''' LoadStyle stores the finished Style under this key, and a consumer finds it by the same
    ''' string, for example through FindResource or a StaticResource reference. Changing the value
    ''' breaks every lookup that uses the old literal.
    ''' </summary>
    Public Const ResourceKey_ListView_Enabled As String = "ListView_Enabled"
#End Region
#End Region

#Region "Declarations"
#Region "ListView"
    ''' <summary>
    ''' Base look of the control is Verdana 6.75 pt black text on a cream RGB(255,246,219)
    ''' background. LoadStyle turns it into the untriggered setters of the main style, and Scale
    ''' rescales its font.
    ''' </summary>
    Private _ListView_Enabled As New JalraTor.Style.TextStyle With {
        .Font = New System.Drawing.Font("Verdana", 6.75F), .BackColor = Drawing.Color.FromArgb(255, 246, 219), .ForeColor = Drawing.Color.Black}
    ''' <summary>
    ''' Applied through the IsEnabled = False trigger. It differs from the enabled default only in
    ''' its white background, so a disabled control keeps the same font and text color.
    ''' </summary>
    Private _ListView_Disabled As New JalraTor.Style.TextStyle With {
        .Font = New System.Drawing.Font("Verdana", 6.75F), .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.Black}
    ''' <summary>
    ''' Applied through the IsFocused = True trigger. With the defaults, the pale yellow
    ''' RGB(255,255,192) background is the only value that differs from the enabled style.
    ''' </summary>
    Private _ListView_Focused As New JalraTor.Style.TextStyle With {
        .Font = New System.Drawing.Font("Verdana", 6.75F), .BackColor = Drawing.Color.FromArgb(255, 255, 192), .ForeColor = Drawing.Color.Black}

    ''' <summary>
    ''' The two selected-item background colors are passed together as an array to GetBrushByColor,
    ''' once for the row selection trigger and once for the cell selection trigger. Both default to
    ''' Green, so the pair carries no color difference until one of them is changed.
    ''' </summary>
    Private _ListView_SelectedItem_BackgroundColor1 As System.Drawing.Color = System.Drawing.Color.Green
    Private _ListView_SelectedItem_BackgroundColor2 As System.Drawing.Color = System.Drawing.Color.Green
    ''' <summary>
    ''' White text for selected rows and cells. The Foreground setters of both selection triggers
    ''' turn it into a single-color brush.
    ''' </summary>
    Private _ListView_SelectedItem_ForeColor As System.Drawing.Color = System.Drawing.Color.White
    ''' <summary>
    ''' Font for selected rows and cells. LoadStyle emits family, size, weight and style setters
    ''' from it only when it is not Nothing, and Scale replaces it with whatever ScaleFont returns.
    ''' </summary>
    Private _ListView_SelectedItem_Font As New System.Drawing.Font("Verdana", 6.75F)

    ''' <summary>
    ''' Colors for the header in its unsorted state. LoadStyle puts them into the untriggered
    ''' setters of the column header style, so they show whenever the header's SortDirection is
    ''' null.
    ''' </summary>
    Private _ListView_HeaderNormal_BackgroundColor1 As System.Drawing.Color = System.Drawing.Color.FromArgb(88, 92, 136)
    Private _ListView_HeaderNormal_BackgroundColor2 As System.Drawing.Color = System.Drawing.Color.FromArgb(164, 166, 186)
    Private _ListView_HeaderNormal_BorderColor As System.Drawing.Color = System.Drawing.Color.FromArgb(85, 89, 134)
    Private _ListView_HeaderNormal_ForeColor As System.Drawing.Color = System.Drawing.Color.White
    Private _ListView_HeaderNormal_Font As New System.Drawing.Font("Verdana", 6.75F)

    ''' <summary>
    ''' Ascending header colors run from RGB(255,206,103) to RGB(255,223,188). The descending fields
    ''' hold the same two colors in reverse order, and the border, text color and font defaults are
    ''' identical. With the defaults, only the order of the pair passed to GetBrushByColor tells the
    ''' two sort states apart.
    ''' </summary>
    Private _ListView_HeaderAscending_BackgroundColor1 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 206, 103)
    Private _ListView_HeaderAscending_BackgroundColor2 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 223, 188)
    ''' <summary>
    ''' Same border color as the unsorted header, RGB(85,89,134), so with the default settings a
    ''' change of sort direction leaves the border unchanged.
    ''' </summary>
    Private _ListView_HeaderAscending_BorderColor As System.Drawing.Color = System.Drawing.Color.FromArgb(85, 89, 134)
    ''' <summary>
    ''' Sorted header text uses the unsorted header's first background color, RGB(88,92,136). This
    ''' gives dark text on the light sorted background, where the unsorted header has white text on
    ''' a dark background.
    ''' </summary>
    Private _ListView_HeaderAscending_ForeColor As System.Drawing.Color = System.Drawing.Color.FromArgb(88, 92, 136)
    Private _ListView_HeaderAscending_Font As New System.Drawing.Font("Verdana", 6.75F)

    ''' <summary>
    ''' This is the ascending pair reversed: with the defaults, the descending header brush is built
    ''' from RGB(255,223,188) first and RGB(255,206,103) second.
    ''' </summary>
    Private _ListView_HeaderDescending_BackgroundColor1 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 223, 188)
    Private _ListView_HeaderDescending_BackgroundColor2 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 206, 103)
    Private _ListView_HeaderDescending_BorderColor As System.Drawing.Color = System.Drawing.Color.FromArgb(85, 89, 134)
    Private _ListView_HeaderDescending_ForeColor As System.Drawing.Color = System.Drawing.Color.FromArgb(88, 92, 136)
    Private _ListView_HeaderDescending_Font As New System.Drawing.Font("Verdana", 6.75F)

    Private _ListView_HeaderBar_BackgroundColor As System.Drawing.Color = System.Drawing.Color.FromArgb(221, 222, 231)

    ''' <summary>
    ''' Both sort images start as a new 16x16 Bitmap, so the properties return a non-Nothing image
    ''' of the size their Descriptions ask for until a caller replaces them.
    ''' </summary>
    Private _ListView_HeaderAscendingImage As System.Drawing.Image = New System.Drawing.Bitmap(16, 16)
    Private _ListView_HeaderDescendingImage As System.Drawing.Image = New System.Drawing.Bitmap(16, 16)

    ''' <summary>
    ''' Defaults are DarkBlue for the selected hit color and Lime for the unselected one. They are
    ''' exposed through the two ListViewItem_Hit properties.
    ''' </summary>
    Private _ListViewItem_Hit_SelectedBackcolor As System.Drawing.Color = System.Drawing.Color.DarkBlue
    Private _ListViewItem_Hit_UnSelectedBackcolor As System.Drawing.Color = System.Drawing.Color.Lime

    ''' <summary>
    ''' The item styles from here on set only BackColor and ForeColor. GetSetters(ItemStyle) in this
    ''' class returns an empty list for any of them, so passing one of them to that overload yields
    ''' no setters.
    ''' </summary>
    Private _ListViewItem_NoFound As New JalraTor.Style.ItemStyle With {
        .BackColor = Drawing.Color.FromArgb(255, 246, 219), .ForeColor = Drawing.Color.Red}
    ''' <summary>
    ''' The three Special styles use Color.Transparent (alpha 0) as back color, so they differ only
    ''' in text color: Blue for neutral, Green for positive and Red for negative.
    ''' </summary>
    Private _ListViewItem_SpecialNeutral As New JalraTor.Style.ItemStyle With {
        .BackColor = Drawing.Color.Transparent, .ForeColor = Drawing.Color.Blue}
    Private _ListViewItem_SpecialPositive As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.Transparent, .ForeColor = Drawing.Color.Green}
    Private _ListViewItem_SpecialNegative As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.Transparent, .ForeColor = Drawing.Color.Red}

    ''' <summary>
    ''' The two Disabled item styles share the Gainsboro background and differ only in text color:
    ''' White for the first and DimGray for the second.
    ''' </summary>
    Private _ListViewItem_Disabled1 As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.Gainsboro, .ForeColor = Drawing.Color.White}
    Private _ListViewItem_Disabled2 As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.Gainsboro, .ForeColor = Drawing.Color.DimGray}

    ''' <summary>
    ''' Each document position style pairs a background with a text color. Set and SetPosition share
    ''' DarkGreen on LightGreen, while SetPositionDisplay and SetDisplay share SaddleBrown on White.
    ''' Each is still a separate object, so editing one leaves the others as they are.
    ''' </summary>
    Private _ListViewItem_DocumentPosition As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.LemonChiffon, .ForeColor = Drawing.Color.DarkGreen}
    Private _ListViewItem_DocumentPosition_Contingency As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.DarkGreen}
    Private _ListViewItem_DocumentPosition_Comment As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.LightCyan, .ForeColor = Drawing.Color.Black}
    Private _ListViewItem_DocumentPosition_SubTotal As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.LavenderBlush, .ForeColor = Drawing.Color.Black}
    Private _ListViewItem_DocumentPosition_FormFeed As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.Lavender, .ForeColor = Drawing.Color.Black}
    Private _ListViewItem_DocumentPosition_Set As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.LightGreen, .ForeColor = Drawing.Color.DarkGreen}
    Private _ListViewItem_DocumentPosition_SetPositionDisplay As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.SaddleBrown}
    Private _ListViewItem_DocumentPosition_SetPosition As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.LightGreen, .ForeColor = Drawing.Color.DarkGreen}
    Private _ListViewItem_DocumentPosition_SetDisplay As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.SaddleBrown}

    ''' <summary>
    ''' The document styles below all start with a white background and differ by text color. Order
    ''' and Delivery both start as OrangeRed, Offering and Booking as SteelBlue, and
    ''' IncomingPayments, VoucherAccounting and MainAgreement as Black.
    ''' </summary>
    Private _ListViewItem_Document_Offering As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.SteelBlue}
    Private _ListViewItem_Document_Order As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.OrangeRed}
    Private _ListViewItem_Document_Delivery As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.OrangeRed}
    Private _ListViewItem_Document_Bill As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.Red}
    Private _ListViewItem_Document_Credit As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.DarkGreen}
    ''' <summary>
    ''' Cash uses mid gray RGB(128,128,128) and CashCancellation uses the darker RGB(64,64,64), so
    ''' the two are told apart by brightness alone.
    ''' </summary>
    Private _ListViewItem_Document_Cash As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = System.Drawing.Color.FromArgb(128, 128, 128)}
    Private _ListViewItem_Document_CashCancellation As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)}
    Private _ListViewItem_Document_Booking As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.SteelBlue}
    Private _ListViewItem_Document_IncomingPayments As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.Black}
    Private _ListViewItem_Document_VoucherAccounting As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.Black}
    Private _ListViewItem_Document_MainAgreement As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.White, .ForeColor = Drawing.Color.Black}

    ''' <summary>
    ''' The incoming goods movement styles reuse the transparent-background pattern of the Special
    ''' styles. Booking starts with the same red text as SpecialNegative, but the two remain
    ''' independent objects.
    ''' </summary>
    Private _ListViewItem_IncomingGoodsMovement_Total As New JalraTor.Style.ItemStyle With {
        .BackColor = Drawing.Color.Transparent, .ForeColor = Drawing.Color.Blue}
    Private _ListViewItem_IncomingGoodsMovement_New As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.Transparent, .ForeColor = Drawing.Color.Green}
    Private _ListViewItem_IncomingGoodsMovement_Old As New JalraTor.Style.ItemStyle With {
         .BackColor = Drawing.Color.Transparent, .ForeColor = Drawing.Color.DarkRed}
    Private _ListViewItem_IncomingGoodsMovement_Booking As New JalraTor.Style.ItemStyle With {
          .BackColor = Drawing.Color.Transparent, .ForeColor = Drawing.Color.Red}
#End Region

#Region "Context-Menu"
    ''' <summary>
    ''' The context-menu image starts as a new 16x16 Bitmap, the size its property's Description
    ''' asks for.
    ''' </summary>
    Private _img_ContextMenu_SetListViewHeaderDefault As System.Drawing.Image = New System.Drawing.Bitmap(16, 16)
#End Region

#End Region

#Region "Method's"
    ''' <summary>
    ''' Description: Lädt Style nach WPF-Form(Resources)
    ''' </summary>
    ''' <param name="Resources">ResourceDictionary, welche gefüllt werden soll </param>
    Public Overrides Sub LoadStyle(ByRef Resources As ResourceDictionary)
        ' A Nothing dictionary makes the call do nothing. Otherwise the dictionary is only added
        ' to and never replaced.
        If Not Resources Is Nothing Then

#Region "Haupstyle"
            ' The main style has no TargetType, so every setter and trigger names its property
            ' through an owner such as Control or UIElement. It can therefore be applied to any
            ' Control. The element that receives it also gets the nested row, cell and header
            ' styles added to its Resources below.
            Dim st As New System.Windows.Style

            ' ListView_Enabled is declared as TextStyle, so the TextStyle overload of GetSetters
            ' is chosen at compile time. A Nothing value yields an empty list, and the style then
            ' gets no base setters.
            For Each setter As Setter In GetSetters(ListView_Enabled)
                st.Setters.Add(setter)
            Next

            ' While IsEnabled is False, this trigger's setters override the base ones. With the
            ' defaults, only the background changes, from cream to white.
            Dim trgIsEnabled_false As New Trigger
            trgIsEnabled_false.Property = UIElement.IsEnabledProperty
            trgIsEnabled_false.Value = False
            For Each setter As Setter In GetSetters(ListView_Disabled)
                trgIsEnabled_false.Setters.Add(setter)
            Next

            ' While IsFocused is True, ListView_Focused's setters apply. With the defaults, this
            ' swaps in the pale yellow background.
            Dim trgIsFocused_true As New Trigger
            trgIsFocused_true.Property = UIElement.IsFocusedProperty
            trgIsFocused_true.Value = True
            For Each setter As Setter In GetSetters(ListView_Focused)
                trgIsFocused_true.Setters.Add(setter)
            Next

            ' The disabled trigger is added before the focused one. When both conditions hold, WPF
            ' lets the later trigger in the collection win for any property both set, so the
            ' focused values take precedence.
            st.Triggers.Add(trgIsEnabled_false)
            st.Triggers.Add(trgIsFocused_true)
#End Region

#Region "Selected Items"
            ' Row style with a TargetType. It is keyed by its type in the main style's Resources,
            ' so DataGridRow elements inside the styled control pick it up without an explicit
            ' key.
            Dim st_DataGridRow As New System.Windows.Style(GetType(DataGridRow))

            ' Selection trigger for rows. When a row is deselected, its setters stop applying and
            ' the row returns to its other values.
            Dim trgIsSelected_true As New Trigger
            trgIsSelected_true.Property = DataGridRow.IsSelectedProperty
            trgIsSelected_true.Value = True

            ' A separate cell style is needed because DataGridCell's default style paints its own
            ' selection background. Styling only the row would leave the cells' system highlight
            ' on top of the row color.
            Dim st_DataGridCell As New System.Windows.Style(GetType(DataGridCell))

            Dim trgIsSelected_true_cell As New Trigger
            trgIsSelected_true_cell.Property = DataGridCell.IsSelectedProperty
            trgIsSelected_true_cell.Value = True

            ' Row and cell each get their own brush objects from separate GetBrushByColor calls,
            ' built from the same two-color array and the same text color. Changing the properties
            ' later does not alter brushes already placed in a Style.
            trgIsSelected_true.Setters.Add(New Setter With {.Property = Control.BackgroundProperty, .Value = GetBrushByColor(New Drawing.Color() {Me.ListView_SelectedItem_BackgroundColor1, Me.ListView_SelectedItem_BackgroundColor2})})
            trgIsSelected_true.Setters.Add(New Setter With {.Property = Control.ForegroundProperty, .Value = GetBrushByColor(Me.ListView_SelectedItem_ForeColor)})
            trgIsSelected_true_cell.Setters.Add(New Setter With {.Property = Control.BackgroundProperty, .Value = GetBrushByColor(New Drawing.Color() {Me.ListView_SelectedItem_BackgroundColor1, Me.ListView_SelectedItem_BackgroundColor2})})
            trgIsSelected_true_cell.Setters.Add(New Setter With {.Property = Control.ForegroundProperty, .Value = GetBrushByColor(Me.ListView_SelectedItem_ForeColor)})

            ' When the selected-item font is Nothing, selected rows and cells keep the font they
            ' would have anyway, and only their colors change on selection.
            If Not Me.ListView_SelectedItem_Font Is Nothing Then
                trgIsSelected_true.Setters.Add(New Setter With {.Property = Control.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Me.ListView_SelectedItem_Font.FontFamily)})
                trgIsSelected_true.Setters.Add(New Setter With {.Property = Control.FontSizeProperty, .Value = GetFontSizeByFontSize(Me.ListView_SelectedItem_Font.Size)})
                ' Weight is reduced to Bold or Normal from Font.Bold, while
                ' GetFontStyleByFontStyle receives the full System.Drawing style flags. For
                ' example, for a Bold Or Italic font the weight setter gets FontWeights.Bold and
                ' the style helper gets both flags.
                trgIsSelected_true.Setters.Add(New Setter With {.Property = Control.FontWeightProperty, .Value = If(Me.ListView_SelectedItem_Font.Bold, FontWeights.Bold, FontWeights.Normal)})
                trgIsSelected_true.Setters.Add(New Setter With {.Property = Control.FontStyleProperty, .Value = GetFontStyleByFontStyle(Me.ListView_SelectedItem_Font.Style)})
                trgIsSelected_true_cell.Setters.Add(New Setter With {.Property = Control.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Me.ListView_SelectedItem_Font.FontFamily)})
                trgIsSelected_true_cell.Setters.Add(New Setter With {.Property = Control.FontSizeProperty, .Value = GetFontSizeByFontSize(Me.ListView_SelectedItem_Font.Size)})
                trgIsSelected_true_cell.Setters.Add(New Setter With {.Property = Control.FontWeightProperty, .Value = If(Me.ListView_SelectedItem_Font.Bold, FontWeights.Bold, FontWeights.Normal)})
                trgIsSelected_true_cell.Setters.Add(New Setter With {.Property = Control.FontStyleProperty, .Value = GetFontStyleByFontStyle(Me.ListView_SelectedItem_Font.Style)})
            End If

            ' Each trigger is attached only after all of its setters were added, so the row style
            ' and the cell style each carry exactly one complete trigger.
            st_DataGridRow.Triggers.Add(trgIsSelected_true)
            st_DataGridCell.Triggers.Add(trgIsSelected_true_cell)

            ' Adding with the Type object as key is what makes the nested styles implicit. The
            ' main style is created fresh on every call, so these keys cannot already be present.
            st.Resources.Add(GetType(DataGridRow), st_DataGridRow)
            st.Resources.Add(GetType(DataGridCell), st_DataGridCell)
#End Region

#Region "Header"
            ' The header style has no TargetType. It becomes the implicit style for
            ' DataGridColumnHeader through its type key at the end of this region, which is why
            ' its triggers name SortDirectionProperty with the full owner type.
            Dim stHeader As New System.Windows.Style

            ' Unsorted header font setters. They are left out when the normal header font is
            ' Nothing.
            If Not Me.ListView_HeaderNormal_Font Is Nothing Then
                stHeader.Setters.Add(New Setter With {.Property = Control.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Me.ListView_HeaderNormal_Font.FontFamily)})
                stHeader.Setters.Add(New Setter With {.Property = Control.FontSizeProperty, .Value = GetFontSizeByFontSize(Me.ListView_HeaderNormal_Font.Size)})
                stHeader.Setters.Add(New Setter With {.Property = Control.FontWeightProperty, .Value = If(Me.ListView_HeaderNormal_Font.Bold, FontWeights.Bold, FontWeights.Normal)})
                stHeader.Setters.Add(New Setter With {.Property = Control.FontStyleProperty, .Value = GetFontStyleByFontStyle(Me.ListView_HeaderNormal_Font.Style)})
            End If

            ' The unsorted look uses the normal gradient pair with BackgroundColor1 first, white
            ' text and the normal border color.
            stHeader.Setters.Add(New Setter With {.Property = Control.BackgroundProperty, .Value = GetBrushByColor(New Drawing.Color() {Me.ListView_HeaderNormal_BackgroundColor1, Me.ListView_HeaderNormal_BackgroundColor2})})
            stHeader.Setters.Add(New Setter With {.Property = Control.ForegroundProperty, .Value = GetBrushByColor(Me.ListView_HeaderNormal_ForeColor)})
            stHeader.Setters.Add(New Setter With {.Property = Control.BorderBrushProperty, .Value = GetBrushByColor(Me.ListView_HeaderNormal_BorderColor)})
            ' Padding is a fixed 5 device-independent units on all four sides. Scale does not
            ' touch it, so scaled fonts keep the same padding.
            stHeader.Setters.Add(New Setter With {.Property = Control.PaddingProperty, .Value = New Thickness(5)})

            ' DataGridColumnHeader.SortDirection is a nullable ListSortDirection. The header of an
            ' unsorted column holds null, matches neither sort trigger, and keeps the untriggered
            ' setters above.
            Dim trgSortDirection_ascending As New Trigger
            trgSortDirection_ascending.Property = System.Windows.Controls.Primitives.DataGridColumnHeader.SortDirectionProperty
            trgSortDirection_ascending.Value = ListSortDirection.Ascending

            ' Ascending look takes its colors from the ascending fields, passed in the order
            ' BackgroundColor1 then BackgroundColor2.
            trgSortDirection_ascending.Setters.Add(New Setter With {.Property = Control.BackgroundProperty, .Value = GetBrushByColor(New Drawing.Color() {Me.ListView_HeaderAscending_BackgroundColor1, Me.ListView_HeaderAscending_BackgroundColor2})})
            trgSortDirection_ascending.Setters.Add(New Setter With {.Property = Control.ForegroundProperty, .Value = GetBrushByColor(Me.ListView_HeaderAscending_ForeColor)})
            trgSortDirection_ascending.Setters.Add(New Setter With {.Property = Control.BorderBrushProperty, .Value = GetBrushByColor(Me.ListView_HeaderAscending_BorderColor)})

            ' Font setters are skipped when the ascending font is Nothing. An ascending header
            ' then keeps the normal header's font setters.
            If Not Me.ListView_HeaderAscending_Font Is Nothing Then
                trgSortDirection_ascending.Setters.Add(New Setter With {.Property = Control.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Me.ListView_HeaderAscending_Font.FontFamily)})
                trgSortDirection_ascending.Setters.Add(New Setter With {.Property = Control.FontSizeProperty, .Value = GetFontSizeByFontSize(Me.ListView_HeaderAscending_Font.Size)})
                trgSortDirection_ascending.Setters.Add(New Setter With {.Property = Control.FontWeightProperty, .Value = If(Me.ListView_HeaderAscending_Font.Bold, FontWeights.Bold, FontWeights.Normal)})
                trgSortDirection_ascending.Setters.Add(New Setter With {.Property = Control.FontStyleProperty, .Value = GetFontStyleByFontStyle(Me.ListView_HeaderAscending_Font.Style)})
            End If

            ' The ascending and descending triggers test different values of the same property, so
            ' at most one of them matches and their order in the collection does not matter.
            stHeader.Triggers.Add(trgSortDirection_ascending)

            Dim trgSortDirection_descending As New Trigger
            trgSortDirection_descending.Property = System.Windows.Controls.Primitives.DataGridColumnHeader.SortDirectionProperty
            trgSortDirection_descending.Value = ListSortDirection.Descending

            ' With the defaults, this array is RGB(255,223,188) then RGB(255,206,103), the
            ' ascending pair reversed.
            trgSortDirection_descending.Setters.Add(New Setter With {.Property = Control.BackgroundProperty, .Value = GetBrushByColor(New Drawing.Color() {Me.ListView_HeaderDescending_BackgroundColor1, Me.ListView_HeaderDescending_BackgroundColor2})})
            trgSortDirection_descending.Setters.Add(New Setter With {.Property = Control.ForegroundProperty, .Value = GetBrushByColor(Me.ListView_HeaderDescending_ForeColor)})
            trgSortDirection_descending.Setters.Add(New Setter With {.Property = Control.BorderBrushProperty, .Value = GetBrushByColor(Me.ListView_HeaderDescending_BorderColor)})

            ' When the descending font is Nothing, a descending header keeps the normal header's
            ' font setters, just as in the ascending case.
            If Not Me.ListView_HeaderDescending_Font Is Nothing Then
                trgSortDirection_descending.Setters.Add(New Setter With {.Property = Control.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Me.ListView_HeaderDescending_Font.FontFamily)})
                trgSortDirection_descending.Setters.Add(New Setter With {.Property = Control.FontSizeProperty, .Value = GetFontSizeByFontSize(Me.ListView_HeaderDescending_Font.Size)})
                trgSortDirection_descending.Setters.Add(New Setter With {.Property = Control.FontWeightProperty, .Value = If(Me.ListView_HeaderDescending_Font.Bold, FontWeights.Bold, FontWeights.Normal)})
                trgSortDirection_descending.Setters.Add(New Setter With {.Property = Control.FontStyleProperty, .Value = GetFontStyleByFontStyle(Me.ListView_HeaderDescending_Font.Style)})
            End If

            stHeader.Triggers.Add(trgSortDirection_descending)

            ' The header style is registered with the header type as key inside the main style's
            ' Resources, like the row and cell styles.
            st.Resources.Add(GetType(System.Windows.Controls.Primitives.DataGridColumnHeader), stHeader)
#End Region

            ' ResourceDictionary.Add throws an ArgumentException when the key is already present,
            ' so a second LoadStyle call on the same dictionary fails there. The setters hold only
            ' the values read during this call.
            Resources.Add(ResourceKey_ListView_Enabled, st)
        End If
    End Sub

    ''' <summary>
    ''' Any ItemStyle, including Nothing, produces an empty list, so item styles contribute no
    ''' setters through this overload.
    ''' </summary>
    Protected Overrides Function GetSetters(Style As JalraTor.Style.ItemStyle) As IEnumerable(Of Setter)
        Return New List(Of Setter)
    End Function

    ''' <summary>
    ''' Builds the font setters first, then background and foreground. A Nothing style gives an
    ''' empty list, and a style without a Font gives only the two color setters. For example,
    ''' ListView_Enabled's default yields six setters: Verdana, the size from
    ''' GetFontSizeByFontSize(6.75), Normal weight, the converted Regular style, the cream
    ''' background and black text.
    ''' </summary>
    Protected Overrides Function GetSetters(Style As JalraTor.Style.TextStyle) As IEnumerable(Of Setter)
        Dim ret As New List(Of Setter)
        If Not Style Is Nothing Then
            If Not Style.Font Is Nothing Then
                ret.Add(New Setter With {.Property = Control.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Style.Font.FontFamily)})
                ret.Add(New Setter With {.Property = Control.FontSizeProperty, .Value = GetFontSizeByFontSize(Style.Font.Size)})
                ret.Add(New Setter With {.Property = Control.FontWeightProperty, .Value = If(Style.Font.Bold, FontWeights.Bold, FontWeights.Normal)})
                ret.Add(New Setter With {.Property = Control.FontStyleProperty, .Value = GetFontStyleByFontStyle(Style.Font.Style)})
            End If

            ' BackColor and ForeColor go through the single-color form of GetBrushByColor, unlike
            ' the two-color arrays used for the selection and header backgrounds.
            ret.Add(New Setter With {.Property = Control.BackgroundProperty, .Value = GetBrushByColor(Style.BackColor)})
            ret.Add(New Setter With {.Property = Control.ForegroundProperty, .Value = GetBrushByColor(Style.ForeColor)})
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Rescales only the Font of the given TextStyle and leaves its colors untouched. The object is
    ''' changed in place, so any other holder of the same TextStyle reference sees the new font.
    ''' </summary>
    Private Sub _Scale(ByVal ScaleValue As Single, ByRef _Style As JalraTor.Style.TextStyle)
        If Not _Style Is Nothing Then
            ' Callers pass properties ByRef, so VB copies each property into a temporary and
            ' assigns it back through the setter after the call. The reference itself is not
            ' replaced here, so the write-back stores the same object.
            _Style.Font = ScaleFont(ScaleValue, _Style.Font)
        End If
    End Sub

    ''' <summary>
    ''' Description: Skaliert die Werte
    ''' </summary>
    ''' <param name="ScaleValue">Scale Value</param>
    Public Overrides Sub Scale(ScaleValue As Single)
        ' The three TextStyle values are scaled through _Scale, which rescales only their fonts.
        ' Each style that is Nothing is skipped.
        If Not Me.ListView_Enabled Is Nothing Then
            _Scale(ScaleValue, Me.ListView_Enabled)
        End If

        If Not Me.ListView_Disabled Is Nothing Then
            _Scale(ScaleValue, Me.ListView_Disabled)
        End If

        If Not Me.ListView_Focused Is Nothing Then
            _Scale(ScaleValue, Me.ListView_Focused)
        End If

        ' The four plain Font fields are replaced with whatever ScaleFont returns for their
        ' current values. Each call works on the current fonts, so two calls apply ScaleFont
        ' twice. Item styles, images, colors and header padding are not scaled.
        Me.ListView_SelectedItem_Font = ScaleFont(ScaleValue, Me.ListView_SelectedItem_Font)

        Me.ListView_HeaderNormal_Font = ScaleFont(ScaleValue, Me.ListView_HeaderNormal_Font)

        Me.ListView_HeaderAscending_Font = ScaleFont(ScaleValue, Me.ListView_HeaderAscending_Font)

        Me.ListView_HeaderDescending_Font = ScaleFont(ScaleValue, Me.ListView_HeaderDescending_Font)
    End Sub

#End Region

#Region "Properties"
    ''' <summary>
    ''' Description: Style der Listbox/TreeView und Combobox wenn "Active" ist.
    ''' </summary>
    ''' <value>The style for the listbox/treeview and combobox 'Active'</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie den Style der Listboxen für Kategorie: Listbox Aktiv aus.")> _
    Public Property ListView_Enabled As JalraTor.Style.TextStyle
        Get
            ' Returns the stored TextStyle itself, so changing its Font or colors through the
            ' returned object changes this instance's settings.
            Return _ListView_Enabled
        End Get
        Set(value As JalraTor.Style.TextStyle)
            ' Stores the reference without copying it, which replaces the default instance rather
            ' than editing it. Nothing is allowed: LoadStyle then adds no base setters, and Scale
            ' skips it.
            _ListView_Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Style der Listbox/TreeView und Combobox wenn "Disabled" ist.
    ''' </summary>
    ''' <value>The style for the listbox/treeview and combobox 'Disabled'</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie den Style der Listboxen für Kategorie: Listbox Inaktiv aus.")> _
    Public Property ListView_Disabled As JalraTor.Style.TextStyle
        Get
            Return _ListView_Disabled
        End Get
        Set(value As JalraTor.Style.TextStyle)
            ' If this is Nothing, the disabled trigger is still added but has no setters, so a
            ' disabled control looks the same as an enabled one.
            _ListView_Disabled = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Style der Listbox/TreeView und Combobox wenn "Focused" ist.
    ''' </summary>
    ''' <value>The style for the listbox/treeview and combobox 'focused'</value>
    <Category("ListView")> _
     <Description("Hiermit wählen Sie den Style der Listboxen für Kategorie: Listbox Fokusiert aus.")> _
    Public Property ListView_Focused As JalraTor.Style.TextStyle
        Get
            Return _ListView_Focused
        End Get
        Set(value As JalraTor.Style.TextStyle)
            ' If this is Nothing, the focused trigger is added without setters, so focus causes no
            ' visible change.
            _ListView_Focused = value
        End Set
    End Property

#Region "SelectedItem"
    ''' <summary>
    ''' Description: Obere Gradientfarbe für die Listbox/TreeView und Combobox ausgewahlten Eintrag.
    ''' </summary>
    ''' <value>COlor for the listbox/treeview and combobox selected item</value>
    <Category("ListView")> _
      <Description("Hiermit wählen Sie die obere Gradient-Farbe des gewählten Items in den Listboxen aus.")> _
    Public Property ListView_SelectedItem_BackgroundColor1() As System.Drawing.Color
        Get
            Return _ListView_SelectedItem_BackgroundColor1
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Color is a value type, so the assigned color is copied. It reaches WPF only on the
            ' next LoadStyle call.
            _ListView_SelectedItem_BackgroundColor1 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Untere Gradientfarbe für die Listbox/TreeView und Combobox ausgewahlten Eintrag.
    ''' </summary>
    ''' <value>COlor for the listbox/treeview and combobox selected item</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die untere Gradient-Farbe des gewählten Items in den Listboxen aus.")> _
    Public Property ListView_SelectedItem_BackgroundColor2() As System.Drawing.Color
        Get
            Return _ListView_SelectedItem_BackgroundColor2
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Second entry of the selected-item pair; GetBrushByColor receives it after
            ' BackgroundColor1 for both rows and cells.
            _ListView_SelectedItem_BackgroundColor2 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Textfarbe für die Listbox/TreeView und Combobox ausgewahlten Eintrag.
    ''' </summary>
    ''' <value>COlor for the listbox/treeview and combobox selected item</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Textfarbe des gewählten Items in den Listboxen aus.")> _
    Public Property ListView_SelectedItem_ForeColor() As System.Drawing.Color
        Get
            Return _ListView_SelectedItem_ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Used by the Foreground setters of both the row and the cell selection triggers.
            _ListView_SelectedItem_ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Font für die Listbox/TreeView und Combobox ausgewahlten Eintrag.
    ''' </summary>
    ''' <value>Font for the listbox/treeview and combobox selected item</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Font des gewählten Items in den Listboxen aus.")> _
    <Obsolete("Wird demnächst aus dem Subitem bestimmt")> _
    Public Property ListView_SelectedItem_Font() As System.Drawing.Font
        Get
            ' Despite the Obsolete attribute, LoadStyle still reads this value for selected rows
            ' and cells, and Scale replaces it.
            Return _ListView_SelectedItem_Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            ' Assigning Nothing drops the four font setters from both selection triggers.
            _ListView_SelectedItem_Font = value
        End Set
    End Property

#End Region

#Region "Header"
    ''' <summary>
    ''' Description: Gradient-Farbe 1 der Listbox-Header.
    ''' </summary>
    ''' <value>Gradient Color 1 of the listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die obere Gradient-Farbe des normalen Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderNormal_BackgroundColor1() As System.Drawing.Color
        Get
            Return _ListView_HeaderNormal_BackgroundColor1
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Goes first into the array that builds the unsorted header background.
            _ListView_HeaderNormal_BackgroundColor1 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Gradient-Farbe 2 der Listbox-Header.
    ''' </summary>
    ''' <value>Gradient Color 2 of the listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die untere Gradient-Farbe des normalen Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderNormal_BackgroundColor2() As System.Drawing.Color
        Get
            Return _ListView_HeaderNormal_BackgroundColor2
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Goes second into the unsorted header background array, after BackgroundColor1.
            _ListView_HeaderNormal_BackgroundColor2 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Border-Color der Listbox-Header.
    ''' </summary>
    ''' <value>Border COlor of the listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Rahmen-Farbe des normalen Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderNormal_BorderColor() As System.Drawing.Color
        Get
            Return _ListView_HeaderNormal_BorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Border brush for unsorted headers. Each sort trigger sets its own border brush from
            ' its own field.
            _ListView_HeaderNormal_BorderColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Schriftfarbe der Listbox-Header.
    ''' </summary>
    ''' <value>Foreground Color of the listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Textfarbe des normalen Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderNormal_ForeColor() As System.Drawing.Color
        Get
            Return _ListView_HeaderNormal_ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Defaults to White; a sorted header switches to the ForeColor of its sort direction.
            _ListView_HeaderNormal_ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Schriftart der Listbox-Header.
    ''' </summary>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Font des normalen Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderNormal_Font() As System.Drawing.Font
        Get
            Return _ListView_HeaderNormal_Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            ' Assigning Nothing removes the untriggered header font setters. The sort triggers
            ' still add theirs when their own fonts are set.
            _ListView_HeaderNormal_Font = value
        End Set
    End Property

#Region "HeaderAscending"
    ''' <summary>
    ''' Description: Gradient-Farbe 1 des aufsteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Gradient color 1 of the ascending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die obere Gradient-Farbe des abwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderAscending_BackgroundColor1() As System.Drawing.Color
        Get
            Return _ListView_HeaderAscending_BackgroundColor1
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Goes first into the ascending header's background array.
            _ListView_HeaderAscending_BackgroundColor1 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Gradient-Farbe 2 des aufsteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Gradient color 2 of the ascending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die untere Gradient-Farbe des abwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderAscending_BackgroundColor2() As System.Drawing.Color
        Get
            Return _ListView_HeaderAscending_BackgroundColor2
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Goes second into the ascending header's background array.
            _ListView_HeaderAscending_BackgroundColor2 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Boder-Color der aufsteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Border color of the ascending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Rahmen-Farbe des abwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderAscending_BorderColor() As System.Drawing.Color
        Get
            Return _ListView_HeaderAscending_BorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Border brush while the column is sorted ascending.
            _ListView_HeaderAscending_BorderColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Schriftfarbe der aufsteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Foreground color of the ascending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Textfarbe des abwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderAscending_ForeColor() As System.Drawing.Color
        Get
            Return _ListView_HeaderAscending_ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Text brush while the column is sorted ascending.
            _ListView_HeaderAscending_ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Schriftart der aufsteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Font of the ascending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Font des abwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderAscending_Font() As System.Drawing.Font
        Get
            Return _ListView_HeaderAscending_Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            ' Scale replaces this font too. Nothing skips only the ascending font setters.
            _ListView_HeaderAscending_Font = value
        End Set
    End Property
#End Region

#Region "HeaderDescending"
    ''' <summary>
    ''' Description: Gradient-Farbe 1 des absteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Gradient color 1 of the descending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die obere Gradient-Farbe des aufwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderDescending_BackgroundColor1() As System.Drawing.Color
        Get
            Return _ListView_HeaderDescending_BackgroundColor1
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Goes first into the descending header's background array. With the defaults it
            ' equals the ascending BackgroundColor2.
            _ListView_HeaderDescending_BackgroundColor1 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Gradient-Farbe 2 des absteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Gradient color 2 of the descending sorted listbox header.</value>
    <Category("ListView")> _
   <Description("Hiermit wählen Sie die untere Gradient-Farbe des aufwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderDescending_BackgroundColor2() As System.Drawing.Color
        Get
            Return _ListView_HeaderDescending_BackgroundColor2
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Goes second into the descending header's background array. With the defaults it
            ' equals the ascending BackgroundColor1.
            _ListView_HeaderDescending_BackgroundColor2 = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Boder-Color des absteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Border color of the descending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Rahmen-Farbe des aufwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderDescending_BorderColor() As System.Drawing.Color
        Get
            Return _ListView_HeaderDescending_BorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Border brush while the column is sorted descending.
            _ListView_HeaderDescending_BorderColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Schriftfarbe des absteigend sortierten Listbox-Header.
    ''' </summary>
    ''' <value>Foreground color of the descending sorted listbox header.</value>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Textfarbe des aufwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderDescending_ForeColor() As System.Drawing.Color
        Get
            Return _ListView_HeaderDescending_ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Text brush while the column is sorted descending.
            _ListView_HeaderDescending_ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Schriftart des absteigend sortierten Listbox-Header.
    ''' </summary>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die Font des aufwärts sortierten Headers in den Listboxen aus.")> _
    Public Property ListView_HeaderDescending_Font() As System.Drawing.Font
        Get
            Return _ListView_HeaderDescending_Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            ' Scale replaces this font too. Nothing skips only the descending font setters.
            _ListView_HeaderDescending_Font = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Description: Hintergrundfarbe der Listview-Headerspalten-Leiste (Oberen Leiste)
    ''' </summary>
    <Category("ListView")> _
    <Description("Hiermit wählen Sie die obere Hintergrundfarbe des Headerbereich in den Listboxen aus.")> _
    Public Property ListView_HeaderBar_BackgroundColor() As System.Drawing.Color
        Get
            Return _ListView_HeaderBar_BackgroundColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _ListView_HeaderBar_BackgroundColor = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Icon für Spalte wurde Aufwärtssortiert
    ''' </summary>
    ''' <value>_ListView_HeaderAscendingImage</value>
    <Category("ListView")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Bild für Aufwärtssortierung aus.")> _
    Public Property ListView_HeaderAscendingImage As System.Drawing.Image
        Get
            Return _ListView_HeaderAscendingImage
        End Get
        Set(value As System.Drawing.Image)
            ' The setter accepts any image or Nothing; it does not check for the 16x16 size the
            ' Description asks for.
            _ListView_HeaderAscendingImage = value
        End Set
    End Property

    ''' <summary>
    ''' Description: Icon für Spalte wurde Abwärtssortiert
    ''' </summary>
    ''' <value>_ListView_HeaderDescendingImage</value>
    <Category("ListView")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Bild für Abwärtssortierung aus.")> _
    Public Property ListView_HeaderDescendingImage As System.Drawing.Image
        Get
            Return _ListView_HeaderDescendingImage
        End Get
        Set(value As System.Drawing.Image)
            ' As with the ascending image, any image or Nothing is stored without a size check.
            _ListView_HeaderDescendingImage = value
        End Set
    End Property

#End Region

    <Category("ListViewItem")> _
    <Description("Hiermit wählen Sie die untere Gradient-Farbe des gewählten Items in den Listboxen aus.")> _
    Public Property ListViewItem_Hit_SelectedBackcolor() As System.Drawing.Color
        Get
            Return _ListViewItem_Hit_SelectedBackcolor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _ListViewItem_Hit_SelectedBackcolor = value
        End Set
    End Property

    <Category("ListViewItem")> _
 <Description("Hiermit wählen Sie die untere Gradient-Farbe des gewählten Items in den Listboxen aus.")> _
    Public Property ListViewItem_Hit_UnSelectedBackcolor() As System.Drawing.Color
        Get
            Return _ListViewItem_Hit_UnSelectedBackcolor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _ListViewItem_Hit_UnSelectedBackcolor = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other ItemStyle properties, the getter returns the stored object and the setter
    ''' stores the given reference. Edits made through a returned style change this instance's state
    ''' directly.
    ''' </summary>
    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Nicht gefunden aus.")> _
    Public Property ListViewItem_NoFound As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_NoFound
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_NoFound = value
        End Set
    End Property

    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Spezial-Neutral aus.")> _
    Public Property ListViewItem_SpecialNeutral As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_SpecialNeutral
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_SpecialNeutral = value
        End Set
    End Property

    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Spezial-Positiv aus.")> _
    Public Property ListViewItem_SpecialPositive As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_SpecialPositive
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_SpecialPositive = value
        End Set
    End Property

    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Spezial-Negativ aus.")> _
    Public Property ListViewItem_SpecialNegative As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_SpecialNegative
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_SpecialNegative = value
        End Set
    End Property

    ''' <summary>
    ''' Disabled1 and Disabled2 start with the same Gainsboro background, so assigning a new
    ''' background to one does not affect the other.
    ''' </summary>
    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Nicht Auswählbar 'Grund 1' aus.")> _
    Public Property ListViewItem_Disabled1 As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Disabled1
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Disabled1 = value
        End Set
    End Property

    <Category("ListViewItem")> _
 <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Nicht Auswählbar 'Grund 2' aus.")> _
    Public Property ListViewItem_Disabled2 As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Disabled2
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Disabled2 = value
        End Set
    End Property

    ''' <summary>
    ''' The default for this category is DarkGreen text on LemonChiffon, the only document position
    ''' style with that background.
    ''' </summary>
    <Category("ListViewItem")> _
<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position aus.")> _
    Public Property ListViewItem_DocumentPosition As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition = value
        End Set
    End Property

    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Alternativartikel - auf Lager aus.")> _
    Public Property ListViewItem_DocumentPosition_Contingency As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_Contingency
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_Contingency = value
        End Set
    End Property

    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Kommentar aus.")> _
    Public Property ListViewItem_DocumentPosition_Comment As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_Comment
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_Comment = value
        End Set
    End Property

    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Zwischensumme aus.")> _
    Public Property ListViewItem_DocumentPosition_SubTotal As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_SubTotal
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_SubTotal = value
        End Set
    End Property

    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Seitenvorschub aus.")> _
    Public Property ListViewItem_DocumentPosition_FormFeed As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_FormFeed
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_FormFeed = value
        End Set
    End Property

    ''' <summary>
    ''' Set and SetPosition start with identical colors but are separate objects, so they can be
    ''' changed independently.
    ''' </summary>
    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set aus.")> _
    Public Property ListViewItem_DocumentPosition_Set As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_Set
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_Set = value
        End Set
    End Property

    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Position Anzeige eines Artikels aus einem Artikel-Set aus.")> _
    Public Property ListViewItem_DocumentPosition_SetPositionDisplay As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_SetPositionDisplay
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_SetPositionDisplay = value
        End Set
    End Property

    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Position eines Artikel-Set aus.")> _
    Public Property ListViewItem_DocumentPosition_SetPosition As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_SetPosition
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_SetPosition = value
        End Set
    End Property

    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set Anzeige aus.")> _
    Public Property ListViewItem_DocumentPosition_SetDisplay As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_DocumentPosition_SetDisplay
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_DocumentPosition_SetDisplay = value
        End Set
    End Property

    ''' <summary>
    ''' Offering and Booking start with the same SteelBlue text on white but are independent
    ''' objects.
    ''' </summary>
    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Angebot aus.")> _
    Public Property ListViewItem_Document_Offering As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_Offering
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_Offering = value
        End Set
    End Property

    <Category("ListViewItem")> _
     <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Auftrag aus.")> _
    Public Property ListViewItem_Document_Order As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_Order
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_Order = value
        End Set
    End Property

    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Lieferschein aus.")> _
    Public Property ListViewItem_Document_Delivery As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_Delivery
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_Delivery = value
        End Set
    End Property

    <Category("ListViewItem")> _
 <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Rechnung aus.")> _
    Public Property ListViewItem_Document_Bill As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_Bill
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_Bill = value
        End Set
    End Property

    <Category("ListViewItem")> _
 <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Gutschrift aus.")> _
    Public Property ListViewItem_Document_Credit As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_Credit
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_Credit = value
        End Set
    End Property

    <Category("ListViewItem")> _
<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Kasse aus.")> _
    Public Property ListViewItem_Document_Cash As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_Cash
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_Cash = value
        End Set
    End Property

    <Category("ListViewItem")> _
<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Kasse-Retoure aus.")> _
    Public Property ListViewItem_Document_CashCancellation As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_CashCancellation
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_CashCancellation = value
        End Set
    End Property

    <Category("ListViewItem")> _
 <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Kasse aus.")> _
    Public Property ListViewItem_Document_Booking As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_Booking
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_Booking = value
        End Set
    End Property


    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Zahlungseingang aus.")> _
    Public Property ListViewItem_Document_IncomingPayments As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_IncomingPayments
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_IncomingPayments = value
        End Set
    End Property

    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Offene-Posten aus.")> _
    Public Property ListViewItem_Document_VoucherAccounting As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_VoucherAccounting
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_VoucherAccounting = value
        End Set
    End Property

    <Category("ListViewItem")> _
      <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Vertrag - Menge aus.")> _
    Public Property ListViewItem_Document_MainAgreement As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_Document_MainAgreement
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_Document_MainAgreement = value
        End Set
    End Property

    ''' <summary>
    ''' The four incoming goods movement styles start with transparent backgrounds, so only their
    ''' text colors (Blue, Green, DarkRed and Red) set them apart.
    ''' </summary>
    <Category("ListViewItem")> _
    <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Gesamt aus.")> _
    Public Property ListViewItem_IncomingGoodsMovement_Total As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_IncomingGoodsMovement_Total
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_IncomingGoodsMovement_Total = value
        End Set
    End Property

    <Category("ListViewItem")> _
<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Neu aus.")> _
    Public Property ListViewItem_IncomingGoodsMovement_New As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_IncomingGoodsMovement_New
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_IncomingGoodsMovement_New = value
        End Set
    End Property

    <Category("ListViewItem")> _
<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Alt aus.")> _
    Public Property ListViewItem_IncomingGoodsMovement_Old As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_IncomingGoodsMovement_Old
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_IncomingGoodsMovement_Old = value
        End Set
    End Property

    <Category("ListViewItem")> _
 <Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Alt aus.")> _
    Public Property ListViewItem_IncomingGoodsMovement_Booking As JalraTor.Style.ItemStyle
        Get
            Return _ListViewItem_IncomingGoodsMovement_Booking
        End Get
        Set(value As JalraTor.Style.ItemStyle)
            _ListViewItem_IncomingGoodsMovement_Booking = value
        End Set
    End Property

#Region "Context-Menu"

    ''' <summary>
    ''' Icon for the context-menu entry. The setter accepts any image or Nothing without checking
    ''' the 16x16 size the Description asks for.
    ''' </summary>
    <Category("ContextMenu")> _
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Kontext-Menü List-View - Standard Spalteneinstellung wiederherstellen' aus.")> _
    Public Property img_ContextMenu_SetListViewHeaderDefault As System.Drawing.Image
        Get
            Return _img_ContextMenu_SetListViewHeaderDefault
        End Get
        Set(value As System.Drawing.Image)
            _img_ContextMenu_SetListViewHeaderDefault = value
        End Set
    End Property

#End Region

#End Region
End Class
End Namespace
