' Holds the captions for placeholder text boxes on the article sales-info and article stock
' screens, as one part of the LanguageOptions partial class. Each sales-info field has two String
' properties, a help text (suffix _1Normal) and a tooltip (suffix _3ToolTipNormal). Each of these
' reads and writes its own private field, with no validation, defaulting or change notification.
' The stock and base-price-scale captions are auto-implemented properties of type Text marked with
' DesignerSerializationVisibility.Content, so designer serialization writes out the contents of
' each Text object rather than the object itself. Every property carries the TextBoxPlaceHolder
' category and a German description for property grids, and every one is Overridable, so a derived
' class may replace any accessor. No call order is required, and state lives per instance in the
' fields.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "TextBoxPlaceHolder"
    ''' <summary>
    ''' V.k. Gewicht per Umkarton - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Gewicht per Umkarton' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_1Normal() As String
        Get
            ' Returns the help text for the weight-per-outer-carton box exactly as stored, with no
            ' fallback for Nothing or an empty string, so a caller placing it into a control gets
            ' whatever value was last assigned.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_1Normal_Private
        End Get
        Set(value As String)
            ' Writes straight to the backing field with no trimming, null check or length limit,
            ' and raises no change notification, so nothing here pushes the new help text to a
            ' control that already shows the old one.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Gewicht per Umkarton - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Gewicht per Umkarton' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_3ToolTipNormal() As String
        Get
            ' Tooltip counterpart of the carton-weight help text; it reads its own separate field,
            ' so changing the help text never alters the tooltip and each must be set on its own.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Any string is accepted, including Nothing and the empty string; how an empty tooltip
            ' is displayed is decided by whatever consumes this property, not by this setter.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Innenverpackung-Info 1 - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Innenverpackung-Info 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_1Normal() As String
        Get
            ' Help text for inner-package info slot 1 of three; slots 1, 2 and 3 are independent
            ' properties with their own fields, so adding a slot means adding a new property pair
            ' and its fields.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites only the slot-1 help text; the weight properties for the same slot are
            ' separate, so the two captions can disagree if only one of them is updated.
            Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Innenverpackung-Info 1 - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Innenverpackung-Info 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_3ToolTipNormal() As String
        Get
            ' Returns the slot-1 tooltip exactly as stored. Because the property is Overridable, a
            ' derived class that overrides this getter without calling MyBase stops reading this
            ' field, and values assigned through the base setter would then no longer be returned.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Plain assignment to the slot-1 tooltip field; when the same instance is set more
            ' than once the last write wins and nothing keeps the earlier value.
            Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Gewicht per Innenverpackung-Info 1 - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Gewicht per Innenverpackung 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_1Normal() As String
        Get
            ' Reads the slot-1 weight help text; the getter has no side effects, so it can be
            ' called repeatedly, for instance by a property grid refreshing its view, without
            ' changing any state.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_1Normal_Private
        End Get
        Set(value As String)
            ' Accepts the value as is; the Description attribute above only guides whoever edits
            ' the property in a designer and is not enforced by this setter.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Gewicht per Innenverpackung-Info 1 - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Gewicht per Innenverpackung 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_3ToolTipNormal() As String
        Get
            ' Slot-1 weight tooltip getter; it hands back the same string instance that was
            ' stored, which cannot be altered through the returned reference because .NET strings
            ' are immutable.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Replaces the slot-1 weight tooltip with a plain assignment and no locking, so
            ' concurrent writes from several threads on one instance leave whichever assignment
            ' ran last.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Innenverpackung-Info 2 - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Innenverpackung-Info 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_1Normal() As String
        Get
            ' Slot-2 inner-package help text; it uses the same get/set pattern as slot 1 but a
            ' distinct field, so copying a slot block to make another slot requires renaming the
            ' field in both accessors.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the slot-2 help text field; the getter and setter must name the same field,
            ' or the property would read one slot and write another.
            Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Innenverpackung-Info 2 - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Innenverpackung-Info 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_3ToolTipNormal() As String
        Get
            ' Returns the slot-2 tooltip unchanged, whatever was last written to it, Nothing
            ' included.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the slot-2 tooltip; the German Description on this property is informational
            ' for designers only and places no restriction on what is written here.
            Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Gewicht per Innenverpackung-Info 2 - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Gewicht per Innenverpackung 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_1Normal() As String
        Get
            ' Slot-2 weight help text, read straight from its field; it is caption text only, so
            ' no number or unit formatting is applied.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_1Normal_Private
        End Get
        Set(value As String)
            ' Assigns the slot-2 weight help text; since the property is Overridable, a derived
            ' class can intercept this assignment without any change to callers.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Gewicht per Innenverpackung-Info 2 - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Gewicht per Innenverpackung 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_3ToolTipNormal() As String
        Get
            ' Returns the slot-2 weight tooltip; reading it has no effect on the matching help
            ' text property.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Writes the slot-2 weight tooltip with a plain assignment and no notification, so
            ' nothing here updates a tooltip that is already on screen.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Innenverpackung Info 3 - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Innenverpackung-Info 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_1Normal() As String
        Get
            ' Reads the slot-3 help text, the highest numbered inner-package slot in this group,
            ' straight from its field.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the slot-3 help text; as with the other slots, Nothing is accepted and kept
            ' rather than replaced by an empty string.
            Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Innenverpackung Info 3 - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Innenverpackung-Info 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_3ToolTipNormal() As String
        Get
            ' Returns the slot-3 tooltip exactly as stored, independent of the slot-3 help text.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Overwrites the slot-3 tooltip; no other accessor in this file touches this field, so
            ' the change affects only this one tooltip.
            Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Gewicht per Innenverpackung Info 3 - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Gewicht per Innenverpackung 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_1Normal() As String
        Get
            ' Slot-3 weight help text getter, paired with the tooltip property below through the
            ' shared name stem before the _1Normal and _3ToolTipNormal suffixes.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the slot-3 weight help text verbatim, with no validation and no notification.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Gewicht per Innenverpackung Info 3 - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Gewicht per Innenverpackung 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_3ToolTipNormal() As String
        Get
            ' Returns the slot-3 weight tooltip verbatim; the inner-package weight captions end
            ' with this pair.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Writes the slot-3 weight tooltip field; a derived class overriding only the getter
            ' would leave this assignment in place but unused.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Verpackungscode - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Verpackungscode' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_1Normal() As String
        Get
            ' Help text for the package code box; per its Description it holds only a caption, not
            ' a code value, so it is a free String with no format rules.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the package-code help text unchanged; an empty string stays empty and is not
            ' converted to Nothing.
            Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Verpackungscode - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Verpackungscode' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_3ToolTipNormal() As String
        Get
            ' Returns the package-code tooltip; as a plain String property it appears in a
            ' property grid as a single editable text line under the TextBoxPlaceHolder category.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assigns the package-code tooltip with no side effects on any other member.
            Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Preis-Information - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Preis-Information' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoPriceInfo_1Normal() As String
        Get
            ' Help text for the price-information box; being caption text, no currency or number
            ' formatting is applied when it is read.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoPriceInfo_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the price-information help text exactly as given.
            Text_TextBoxPlaceHolder_ArticleSalesInfoPriceInfo_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Preis-Information - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Preis-Information' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoPriceInfo_3ToolTipNormal() As String
        Get
            ' Returns the price-information tooltip as stored, Nothing or empty included.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoPriceInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Writes the price-information tooltip; the last write on an instance wins.
            Text_TextBoxPlaceHolder_ArticleSalesInfoPriceInfo_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Preisempfehlung - Helptext
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Preisempfehlung' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_1Normal() As String
        Get
            ' Help text for the recommended-retail-price box, read directly from its field.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the recommended-retail-price help text; the setter does no validation of
            ' content or length.
            Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' V.k. Preisempfehlung - Tooltip
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Preisempfehlung' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_3ToolTipNormal() As String
        Get
            ' Returns the recommended-retail-price tooltip, the last of the String help/tooltip
            ' pairs; the members after it are auto-implemented properties of type Text instead of
            ' String.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Writes the recommended-retail-price tooltip directly to its field, with no
            ' notification and no check on the value.
            Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Artikel - Lager - Lager-Name
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Lager-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Stock As Text
    ''' <summary>
    ''' Artikel - Lager - Liefer-Zeit
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Lieferzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_DeliveryTime As Text
    ''' <summary>
    ''' Artikel - Lager - Meldebestand
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Meldebestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_ReorderLevel As Text
    ''' <summary>
    ''' Artikel - Lager - Bestellmenge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestellmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_PreferentialOrderSize As Text
    ''' <summary>
    ''' Artikel - Lager - Halle
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Halle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_StockGroundHall As Text
    ''' <summary>
    ''' Artikel - Lager - Gang
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Gang' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_StockGroundCorridor As Text
    ''' <summary>
    ''' Artikel - Lager - Regalplatz
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Regalplatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_ShelfSpace As Text
    ''' <summary>
    ''' Artikel - Lager - Maximalbestand
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Maximalbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_MaximalInventory As Text
    ''' <summary>
    ''' Artikel - Lager - Standard
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Standard' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Standard As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Anfangsbestand
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Anfangsbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_OpeningStock As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Bestellmenge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Bestellmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Booking_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Warenzugangsmenge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Warenzugangsmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_InwardGoodsMovement_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Auftragsmenge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Auftragsmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Order_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Liefermenge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Liefermenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Delivery_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Rechnungsmenge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Rechnungsmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Bill_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Gutschriftmenge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Gutschriftmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Credit_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Ist-Bestand
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Ist-Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Actual_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Soll-Bestand
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Soll-Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Nominal_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Verfügbarer Bestand
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Verfügbarer Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_Aviable_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - Bestellmenge Offen Gesamt
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - Bestellmenge Offen Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_BookingOpenTotal_Lot As Text
    ''' <summary>
    ''' Artikel - Lager - Bestand - nächste erwartete Lieferung
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Lager - Bestand - nächste erwartete Lieferung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Stock_Inventory_NextDelivery As Text
    ''' <summary>
    ''' Artikel - Standard E.K.-Preis-Staffel - Gültig seit
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Gültig seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ValidSince As Text
    ''' <summary>
    ''' Artikel - Standard E.K.-Preis-Staffel - Preiskategorie
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Preiskategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_PriceCategory As Text
#End Region

End Class
