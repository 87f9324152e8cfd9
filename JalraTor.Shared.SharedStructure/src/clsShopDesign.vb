' Holds a shop design as a three-level tree: a design owns pages, each page owns controls, and
' each control can own nested sub-controls, with every level keeping a live list and a separate
' deleted list. Key setters push a parent's IdKey down into the children's parent-key fields, so
' the order in which keys and child lists are assigned decides which objects receive it. Clone
' builds a new tree level by level. Copy wraps Clone and can then run SetIdKeysToNull recursively
' to detach the copy from its stored keys, and CopyToPreview adds preview flags on top of such a
' detached copy.
Option Explicit On
Imports System.Drawing
Imports System.Windows.Forms
Partial Public Class CSStructure
    Partial Public Class clsShopDesign
        Implements System.ICloneable

        Private _IdKey As Long
        ''' <summary>
        ''' Setting the key also writes it as DesignIdKey into every page in Controls and
        ''' Controls_Deleted, so pages added to those lists later keep whatever DesignIdKey they had
        ''' until the key is set again.
        ''' </summary>
        Public Property IdKey() As Long
            Get
                Return _IdKey
            End Get
            Set(ByVal value As Long)
                _IdKey = value
                For Each item In Controls
                    item.DesignIdKey = value
                Next
                For Each item In Controls_Deleted
                    item.DesignIdKey = value
                Next
            End Set
        End Property
        Public ContentName As String
        Public Icon As Byte()
        ''' <summary>
        ''' Live pages; Clone and SetIdKeysToNull walk this list and Controls_Deleted the same way
        ''' and skip either one when it is Nothing.
        ''' </summary>
        Public Controls As New List(Of clsShopDesignPage)
        Public Controls_Deleted As New List(Of clsShopDesignPage)
        Public IsPreview As Boolean
        Public IsPreviewHptUserIdKey As Long
        ''' <summary>
        ''' Clone calls its Clone and casts the result, so a design and its copy hold separate
        ''' objects here; a Nothing value stays Nothing in the copy.
        ''' </summary>
        Public clsSaveInfo As New clsSaveInfo
        ''' <summary>
        ''' Zeroing IdKey through the property first writes DesignIdKey = 0 into every page of both
        ''' lists; each page then clears its own keys and those of its controls. Afterwards IdKey,
        ''' DesignIdKey, PageIdKey and BaseControlIdKey are 0 throughout the tree, while ArtIdKey,
        ''' MaterialGroupIdKey and ProducerIdKey are left as they were. Only controls get fresh save
        ''' info; design and pages keep theirs.
        ''' </summary>
        Public Sub SetIdKeysToNull()
            IdKey = 0
            If Controls IsNot Nothing Then
                For Each item In Controls
                    item.SetIdKeysToNull()
                Next
            End If
            If Controls_Deleted IsNot Nothing Then
                For Each item In Controls_Deleted
                    item.SetIdKeysToNull()
                Next
            End If
        End Sub
        Public Function Copy() As clsShopDesign
            Return Copy(False)
        End Function
        ''' <summary>
        ''' Clones first and clears keys only on the clone, so the source is never modified; Copy()
        ''' without an argument keeps all keys.
        ''' </summary>
        Public Function Copy(ByVal SetIdKeyToNull As Boolean) As clsShopDesign
            Dim myNew As clsShopDesign
            myNew = CType(Me.Clone, clsShopDesign)
            If SetIdKeyToNull = True Then
                myNew.SetIdKeysToNull()
            End If
            Return myNew
        End Function
        ''' <summary>
        ''' Builds a key-cleared copy and marks it and each page in its Controls as preview for the
        ''' given user key. Pages in Controls_Deleted and all page controls keep the flags copied
        ''' from the source. Example: CopyToPreview(7) on a design with IdKey 3 returns a design
        ''' with IdKey 0, IsPreview True and IsPreviewHptUserIdKey 7.
        ''' </summary>
        Public Function CopyToPreview(ByVal HptUserIdKey As Long) As clsShopDesign
            Dim myNew As clsShopDesign
            myNew = Me.Copy(True)
            myNew.IsPreview = True
            myNew.IsPreviewHptUserIdKey = HptUserIdKey
            For Each itmPage In myNew.Controls
                itmPage.IsPreview = True
                itmPage.IsPreviewHptUserIdKey = HptUserIdKey
            Next
            Return myNew
        End Function
        ''' <summary>
        ''' Produces a new tree: pages are cloned one by one into fresh lists, and a Nothing list
        ''' becomes an empty one. Icon and ContentName are assigned as references, so the byte array
        ''' is shared with the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim _New As New clsShopDesign
            With _New
                If Me.clsSaveInfo IsNot Nothing Then
                    .clsSaveInfo = CType(Me.clsSaveInfo.Clone(), clsSaveInfo)
                Else
                    .clsSaveInfo = Nothing
                End If
                .ContentName = Me.ContentName
                .Controls = New List(Of clsShopDesignPage)
                If Me.Controls IsNot Nothing Then
                    For Each _item In Me.Controls
                        .Controls.Add(CType(_item.Clone, clsShopDesignPage))
                    Next
                End If
                .Controls_Deleted = New List(Of clsShopDesignPage)
                If Me.Controls_Deleted IsNot Nothing Then
                    For Each _item In Me.Controls_Deleted
                        .Controls_Deleted.Add(CType(_item.Clone, clsShopDesignPage))
                    Next
                End If
                .Icon = Me.Icon
                ' Assigned after the page lists are filled, so the setter stamps this IdKey as
                ' DesignIdKey on every cloned page in both lists.
                .IdKey = Me.IdKey
                .IsPreview = Me.IsPreview
                .IsPreviewHptUserIdKey = Me.IsPreviewHptUserIdKey
            End With
            Return _New
        End Function

        ''' <summary>
        ''' Declared without a type, so the getter returns Object; it pairs with dbPrimaryFieldName
        ''' to name the table and key column for a design.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "B_ShopDesign"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "ShopDsg_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Repräsentiert eine Seite im ShopDesign (Quasi eine PageTemplate, aber für die gesamten Shopseiten)
    ''' </summary>
    Public Class clsShopDesignPage
        Implements System.ICloneable

        Private _IdKey As Long
        ''' <summary>
        ''' Setting the key writes it as PageIdKey into every control of both lists, and each
        ''' control forwards it to its sub-controls through its own PageIdKey setter.
        ''' </summary>
        Public Property IdKey() As Long
            Get
                Return _IdKey
            End Get
            Set(ByVal value As Long)
                _IdKey = value
                For Each item In Me.Controls
                    item.PageIdKey = Me._IdKey
                Next
                For Each item In Me.Controls_Deleted
                    item.PageIdKey = Me._IdKey
                Next
            End Set
        End Property

        ''' <summary>
        ''' Parent design key; the design's IdKey setter overwrites it on every page in its lists.
        ''' </summary>
        Public DesignIdKey As Long
        Public PageTyp As enumShopDesignPageTyp
        Public Width As Long
        Public CssText As String
        ''' <summary>
        ''' Each new page starts with its own transparent CSColor; Clone assigns this field directly
        ''' instead of creating a new CSColor.
        ''' </summary>
        Public BackgroundColor As New CSColor(System.Drawing.Color.Transparent)
        Public BackgroundImage As Byte()

        Public BackgroundImageRepeat As enumCSSStyleEnum_BackgroundRepeat = enumCSSStyleEnum_BackgroundRepeat.noReapeat
        Public BackgroundImagePostion As enumCSSStyleEnum_BackgroundPosition = enumCSSStyleEnum_BackgroundPosition.None
        Public BackgroundImageAttachment As enumCSSStyleEnum_BackgroundAttachment = enumCSSStyleEnum_BackgroundAttachment.scroll

        ''' <summary>
        ''' Set by SetPreview or by the design's CopyToPreview; Clone copies both preview fields.
        ''' </summary>
        Public IsPreview As Boolean
        Public IsPreviewHptUserIdKey As Long

        Public Controls As New List(Of clsShopDesignPageControl)
        Public Controls_Deleted As New List(Of clsShopDesignPageControl)

        Public clsSaveInfo As New clsSaveInfo
        ''' <summary>
        ''' Zeroing IdKey via the property pushes PageIdKey = 0 down to every control and
        ''' sub-control before each control clears its own keys. DesignIdKey is a plain field and
        ''' needs its own reset.
        ''' </summary>
        Public Sub SetIdKeysToNull()
            IdKey = 0
            DesignIdKey = 0
            If Controls IsNot Nothing Then
                For Each item In Controls
                    item.SetIdKeysToNull()
                Next
            End If
            If Controls_Deleted IsNot Nothing Then
                For Each item In Controls_Deleted
                    item.SetIdKeysToNull()
                Next
            End If
        End Sub
        ''' <summary>
        ''' Sets only this page's two preview fields; its controls are not touched.
        ''' </summary>
        Public Sub SetPreview(ByVal _IsPreview As Boolean,
                              ByVal _PreviewHptUserIdKey As Long)
            Me.IsPreview = _IsPreview
            Me.IsPreviewHptUserIdKey = _PreviewHptUserIdKey
        End Sub
        Public Function Copy() As clsShopDesignPage
            Return Copy(False)
        End Function
        ''' <summary>
        ''' Builds a debug label. For example, a page whose type is named X, with IdKey 5 on design
        ''' 2, gives "X IdKey:5 DsgIdKey:2". An undefined PageTyp value makes GetName return
        ''' Nothing, which &amp; turns into an empty prefix.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return System.Enum.GetName(GetType(enumShopDesignPageTyp), Me.PageTyp) & " IdKey:" & Me.IdKey & " DsgIdKey:" & Me.DesignIdKey
        End Function
        Public Function Copy(ByVal SetIdKeyToNull As Boolean) As clsShopDesignPage
            Dim myNew As clsShopDesignPage
            myNew = CType(Me.Clone, clsShopDesignPage)
            If SetIdKeyToNull = True Then
                myNew.SetIdKeysToNull()
            End If
            Return myNew
        End Function
        ''' <summary>
        ''' Copies fields one by one. Byte arrays, CssText and BackgroundColor are assigned
        ''' directly, while the save info and every control in both lists are cloned.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim _New As New clsShopDesignPage
            With _New
                ' IdKey is set while the new page still holds its initial empty lists, so the
                ' setter reaches no controls; the cloned controls added below keep the PageIdKey
                ' copied from their sources.
                .IdKey = Me.IdKey
                .DesignIdKey = Me.DesignIdKey
                .PageTyp = Me.PageTyp
                .Width = Me.Width

                .BackgroundColor = Me.BackgroundColor
                .BackgroundImage = Me.BackgroundImage
                .BackgroundImagePostion = Me.BackgroundImagePostion
                .BackgroundImageRepeat = Me.BackgroundImageRepeat
                .BackgroundImageAttachment = Me.BackgroundImageAttachment
                .CssText = Me.CssText

                If Me.clsSaveInfo IsNot Nothing Then
                    .clsSaveInfo = CType(Me.clsSaveInfo.Clone(), clsSaveInfo)
                Else
                    .clsSaveInfo = Nothing
                End If
                .Controls = New List(Of clsShopDesignPageControl)
                If Me.Controls IsNot Nothing Then
                    For Each _item In Me.Controls
                        .Controls.Add(CType(_item.Clone, clsShopDesignPageControl))
                    Next
                End If
                .Controls_Deleted = New List(Of clsShopDesignPageControl)
                If Me.Controls_Deleted IsNot Nothing Then
                    For Each _item In Me.Controls_Deleted
                        .Controls_Deleted.Add(CType(_item.Clone, clsShopDesignPageControl))
                    Next
                End If
                .IsPreview = Me.IsPreview
                .IsPreviewHptUserIdKey = Me.IsPreviewHptUserIdKey

                ' Parameter vom Objekt hier einsetzen
                .PageTyp = Me.PageTyp
                .Width = Me.Width

            End With
            Return _New
        End Function
    End Class
    Partial Public Class clsShopDesignPageControl
        Implements ICloneable

        Private _IdKey As Long
        Private _PageIdKey As Long
        ''' <summary>
        ''' Setting the key writes it as BaseControlIdKey into each direct sub-control of both
        ''' lists. Deeper levels are not reached, because BaseControlIdKey is a plain field with no
        ''' setter logic.
        ''' </summary>
        Public Property IdKey() As Long
            Get
                Return _IdKey
            End Get
            Set(ByVal value As Long)
                _IdKey = value
                For Each item In Me.SubControls
                    item.BaseControlIdKey = value
                Next
                For Each item In Me.SubControls_Deleted
                    item.BaseControlIdKey = value
                Next
            End Set
        End Property
        ''' <summary>
        ''' Unlike IdKey, this forwards through the sub-controls' own PageIdKey property, so the
        ''' page key reaches every nesting depth.
        ''' </summary>
        Public Property PageIdKey() As Long
            Get
                Return _PageIdKey
            End Get
            Set(ByVal value As Long)
                _PageIdKey = value
                For Each item In Me.SubControls
                    item.PageIdKey = value
                Next
                For Each item In Me.SubControls_Deleted
                    item.PageIdKey = value
                Next
            End Set
        End Property
        ''' <summary>
        ''' Key of the parent control for a sub-control; the parent's IdKey setter writes it.
        ''' </summary>
        Public BaseControlIdKey As Long
        Public ContentName As String

        Public ControlTyp As enumShopControlTyp
        '' hier je nach ControlTyp weil ja nicht jeder Typ alles brauch
        ''   fontname,fontsize, color, backgroundcolor
        ''   alignment
        ''   rowheight
        ''   headerheight, HeaderText
        ''   contentheight, contentwitdh, content

        ' Eigenschaften aus CSS
        ''--Eigenschaften aus TabControl Definition
        Public TabWitdhTyp As SizeType
        Public TabWidth As Long
        Public TabPosition As enumShopDesignTabPosition

        '' Eigenschaften aus Content
        '' hier je nach ControlTyp
        ''  contentheight, contentwitdh, content
        Public PositionLeft As Long
        ''' <summary>
        ''' The left offset unit defaults to px, while PositionTopSizeType starts at its enum's zero
        ''' value.
        ''' </summary>
        Public PositionLeftSizeType As enumCSSStyleEnum_Size = enumCSSStyleEnum_Size.px
        Public PositionTop As Long
        Public PositionTopSizeType As enumCSSStyleEnum_Size
        Public PositionType As enumCSSStyleEnum_Position = enumCSSStyleEnum_Position._static
        Public Height As Long

        Public Width As Long
        Public UrlLink As String
        Public ContentText As String
        Public ContentBinary As Byte()

        '''hier beginnen wir mit den einzelnen Background Blöcken
        Public BackgroundColor As New CSColor(System.Drawing.Color.Transparent)

        ''' <summary>
        ''' Three background image slots, each matched by suffix to the repeat, position and
        ''' attachment fields below; Clone copies each slot's array reference.
        ''' </summary>
        Public BackgroundIamge As Byte()
        Public BackgroundIamge2 As Byte()
        Public BackgroundIamge3 As Byte()

        Public BackgroundImageRepeat As enumCSSStyleEnum_BackgroundRepeat
        Public BackgroundImageRepeat2 As enumCSSStyleEnum_BackgroundRepeat
        Public BackgroundImageRepeat3 As enumCSSStyleEnum_BackgroundRepeat

        Public BackgroundImagePostion As enumCSSStyleEnum_BackgroundPosition = enumCSSStyleEnum_BackgroundPosition.None
        Public BackgroundImagePostion2 As enumCSSStyleEnum_BackgroundPosition = enumCSSStyleEnum_BackgroundPosition.None
        Public BackgroundImagePostion3 As enumCSSStyleEnum_BackgroundPosition = enumCSSStyleEnum_BackgroundPosition.None

        Public BackgroundImageAttachment As enumCSSStyleEnum_BackgroundAttachment = enumCSSStyleEnum_BackgroundAttachment.scroll
        Public BackgroundImageAttachment2 As enumCSSStyleEnum_BackgroundAttachment = enumCSSStyleEnum_BackgroundAttachment.scroll
        Public BackgroundImageAttachment3 As enumCSSStyleEnum_BackgroundAttachment = enumCSSStyleEnum_BackgroundAttachment.scroll
        '''Ende


        Public BackgroundColor2 As New CSColor(System.Drawing.Color.Transparent)


        ''' <summary>
        ''' Every color field in this class starts with its own transparent CSColor instance, but
        ''' Clone passes the source instances across as they are.
        ''' </summary>
        Public ForegroundColor As New CSColor(System.Drawing.Color.Transparent)
        Public FontName As String
        Public FontSize As Long
        Public FontBold As Boolean
        Public FontItalic As Boolean
        Public FontUnderline As Boolean
        Public FontStrikethrough As Boolean
        Public FontAlign As ContentAlignment = ContentAlignment.TopLeft

        '' mit 2 füt den hover-status
        Public ForegroundColor2 As New CSColor(System.Drawing.Color.Transparent)
        Public FontName2 As String
        Public FontSize2 As Long
        Public FontBold2 As Boolean
        Public FontItalic2 As Boolean
        Public FontUnderline2 As Boolean
        Public FontStrikethrough2 As Boolean
        Public FontAlign2 As ContentAlignment = ContentAlignment.TopLeft


        Public BorderWidth As Long
        Public BorderColor As New CSColor(System.Drawing.Color.Transparent)
        Public BorderStyle As enumCSSStyleEnum_BorderStyle

        Public BorderColor_Hover As New CSColor(System.Drawing.Color.Transparent)

        ''' <summary>
        ''' Not initialized here; Clone assigns Radius and Radius_Hover directly from the source.
        ''' </summary>
        Public Radius As Radius


        Public Radius_Hover As Radius

        Public HeaderText As String
        Public HeaderHeight As Long
        Public HeaderHeightType As SizeType
        Public HeaderAlign As enumCSSStyleEnum_TextAlign

        Public ImageHeight As Long
        Public ImageHeightType As SizeType
        Public ImageAlign As enumCSSStyleEnum_TextAlign

        Public Alignment As enumShopControl_AlignmentTD

        ''' <summary>
        ''' The single Margin value is independent of the four side fields; MarginFull reads and
        ''' writes only the side fields.
        ''' </summary>
        Public Margin As Long
        Public Margin_Left As Long
        Public Margin_Top As Long
        Public Margin_Right As Long
        Public Margin_Bottom As Long

        ''' <summary>
        ''' The single Padding value is independent of the four side fields; PaddingFull reads and
        ''' writes only the side fields.
        ''' </summary>
        Public Padding As Long
        Public Padding_Left As Long
        Public Padding_Top As Long
        Public Padding_Right As Long
        Public Padding_Bottom As Long

        Public RowHeight As Long

        Public ZIndex As Long

        ''' <summary>
        ''' hier geht es um die Frage welches von 3 oder 4 Templates verwendet wird
        ''' </summary>
        ''' <remarks>
        ''' bei LeftMenuPanel = 1 intern 1 kein templateIndex
        ''' bei CenterPanel = 1 intern 1 kein TemplateIndex
        ''' bei RightPanel Width = 200 und RightPanel Width=189 = 2
        ''' bei Panel TemplateIndex je nach Breite bei Width = 200 und RightPanelInner Width=189 = 2
        ''' bei LinkText = 1 intern 1 kein TemplateIndex
        ''' bei Grid = 1 intern 1 kein TemplateIndex
        ''' </remarks>
        Public TemplateIndex As Long

        ' IdKey von Artikeln oder Bildern (je nach ControlTyp)
        Public ArtIdKey As Long
        Public MaterialGroupIdKey As Long
        ''' <summary>
        ''' Nullable, unlike the other keys, so an absent producer is Nothing rather than 0;
        ''' SetIdKeysToNull leaves this field, ArtIdKey and MaterialGroupIdKey alone.
        ''' </summary>
        Public ProducerIdKey As Long?

        Public Facebook_LikeButton_Font As enumShopControl_Facebook_font
        Public Facebook_LikeButton_HasSendButton As Boolean
        Public Facebook_LikeButton_Style As enumShopControl_Facebook_LikeButtonStyle
        Public Facebook_LikeButton_ShowFaces As Boolean
        Public Facebook_LikeButton_ColorType As enumShopControl_Facebook_colorScheme

        ''' <summary>
        ''' Nested controls of this same class, so Clone, SetIdKeysToNull and the PageIdKey setter
        ''' recurse through them to any depth.
        ''' </summary>
        Public SubControls As New List(Of clsShopDesignPageControl)
        Public SubControls_Deleted As New List(Of clsShopDesignPageControl)

        ''' <summary>
        ''' SetIdKeysToNull replaces this with a new instance, so a key-cleared copy carries no save
        ''' info from its source.
        ''' </summary>
        Public clsSaveInfo As New clsSaveInfo

        ''' <summary>
        ''' Converts between the four Long side fields and a Windows Forms Padding. The getter uses
        ''' CInt, which throws OverflowException for a side value outside the Integer range; the
        ''' setter widens the Integer sides back to Long. Example: sides 5, 10, 0 and 2 give a
        ''' Padding with Left 5, Top 10, Right 0 and Bottom 2.
        ''' </summary>
        Public Property MarginFull() As Padding
            Get
                Return New Padding(CInt(Me.Margin_Left), CInt(Me.Margin_Top), CInt(Me.Margin_Right), CInt(Me.Margin_Bottom))
            End Get
            Set(ByVal Value As Padding)
                Me.Margin_Left = Value.Left
                Me.Margin_Top = Value.Top
                Me.Margin_Right = Value.Right
                Me.Margin_Bottom = Value.Bottom
            End Set
        End Property
        ''' <summary>
        ''' Uses the same conversion as MarginFull for the Padding_ side fields, with the same
        ''' overflow behavior.
        ''' </summary>
        Public Property PaddingFull() As Padding
            Get
                Return New Padding(CInt(Me.Padding_Left), CInt(Me.Padding_Top), CInt(Me.Padding_Right), CInt(Me.Padding_Bottom))
            End Get
            Set(ByVal Value As Padding)
                Me.Padding_Left = Value.Left
                Me.Padding_Top = Value.Top
                Me.Padding_Right = Value.Right
                Me.Padding_Bottom = Value.Bottom
            End Set
        End Property
        ''' <summary>
        ''' Debug label in the same form as the page's, with PgIdKey showing the owning page key.
        ''' </summary>
        Public Overrides Function toString() As String
            Return System.Enum.GetName(GetType(enumShopControlTyp), Me.ControlTyp) & " IdKey:" & Me.IdKey & " PgIdKey:" & Me.PageIdKey
        End Function

        ''' <summary>
        ''' Turns an enum member name into text by replacing underscores with spaces and then
        ''' trimming, so leading or trailing underscores disappear; for example, a name "_a_b"
        ''' becomes "a b". An undefined value makes GetName return Nothing, and the Replace call
        ''' then throws.
        ''' </summary>
        Public Shared Function GetEnumString_enumShopControl_Facebook_font(ByVal _enum As enumShopControl_Facebook_font) As String
            Dim Out As String = ""
            Out = System.Enum.GetName(_enum.GetType, _enum).Replace("_", " ").Trim
            Return Out
        End Function
        ''' <summary>
        ''' Declared without a return type, so it returns Object. The _default member maps to the
        ''' fixed text "standard"; any other name is only trimmed, so its underscores are kept,
        ''' unlike in the sibling functions.
        ''' </summary>
        Public Shared Function GetEnumString_enumShopControl_Facebook_LikeButtonStyle(ByVal _enum As enumShopControl_Facebook_LikeButtonStyle)
            Dim Out As String = ""
            If _enum = enumShopControl_Facebook_LikeButtonStyle._default Then
                Out = "standard"
            Else
                Out = System.Enum.GetName(_enum.GetType, _enum).Trim
            End If
            Return Out
        End Function
        ''' <summary>
        ''' Uses the same underscore-to-space conversion as the font variant, but returns Object
        ''' because no type is declared.
        ''' </summary>
        Public Shared Function GetEnumString_enumShopControl_Facebook_displayType(ByVal _enum As enumShopControl_Facebook_displayType)
            Dim Out As String = ""
            Out = System.Enum.GetName(_enum.GetType, _enum).Replace("_", " ").Trim
            Return Out
        End Function

        ''' <summary>
        ''' Uses the same conversion for the color scheme enum, which is the type held by
        ''' Facebook_LikeButton_ColorType; returns Object.
        ''' </summary>
        Public Shared Function GetEnumString_enumShopControl_Facebook_colorScheme(ByVal _enum As enumShopControl_Facebook_colorScheme)
            Dim Out As String = ""
            Out = System.Enum.GetName(_enum.GetType, _enum).Replace("_", " ").Trim
            Return Out
        End Function

        ''' <summary>
        ''' Parameterless constructor; all initial state comes from the field initializers above.
        ''' </summary>
        Public Sub New()
        End Sub


        Public Function Copy() As clsShopDesignPageControl
            Return Copy(False)
        End Function
        ''' <summary>
        ''' Zeroing IdKey and PageIdKey through their properties first writes 0 into the
        ''' sub-controls' BaseControlIdKey and, at every depth, into PageIdKey; the recursive calls
        ''' then clear each sub-control's own keys.
        ''' </summary>
        Public Sub SetIdKeysToNull()
            IdKey = 0
            PageIdKey = 0
            BaseControlIdKey = 0
            If SubControls IsNot Nothing Then
                For Each item In SubControls
                    item.SetIdKeysToNull()
                Next
            End If
            If SubControls_Deleted IsNot Nothing Then
                For Each item In SubControls_Deleted
                    item.SetIdKeysToNull()
                Next
            End If
            ' Runs after the recursion, by which point each sub-control has already replaced its
            ' own, so every object in this subtree ends with a new save info instance.
            Me.clsSaveInfo = New clsSaveInfo
        End Sub
        ''' <summary>
        ''' Clones first and clears keys only on the clone, so the source control and its
        ''' sub-controls stay unchanged.
        ''' </summary>
        Public Function Copy(ByVal SetIdKeyToNull As Boolean) As clsShopDesignPageControl
            Dim myNew As clsShopDesignPageControl
            myNew = CType(Me.Clone, clsShopDesignPageControl)
            If SetIdKeyToNull = True Then
                myNew.SetIdKeysToNull()
            End If
            Return myNew
        End Function
        ''' <summary>
        ''' Copies state field by field. The save info is cloned through ?., so a Nothing source
        ''' gives Nothing, and sub-controls are cloned recursively into new lists. Colors, Radius
        ''' values, byte arrays and strings are assigned directly. A field added to the class must
        ''' also be assigned here, or copies will carry its default value.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim _New As New clsShopDesignPageControl
            With _New
                .Alignment = Me.Alignment
                .ArtIdKey = Me.ArtIdKey
                .BackgroundColor = Me.BackgroundColor
                .BackgroundColor2 = Me.BackgroundColor2

                .BackgroundIamge = Me.BackgroundIamge
                .BackgroundIamge2 = Me.BackgroundIamge2
                .BackgroundIamge3 = Me.BackgroundIamge3

                .BackgroundImageRepeat = Me.BackgroundImageRepeat
                .BackgroundImageRepeat2 = Me.BackgroundImageRepeat2
                .BackgroundImageRepeat3 = Me.BackgroundImageRepeat3

                .BackgroundImagePostion = Me.BackgroundImagePostion
                .BackgroundImagePostion2 = Me.BackgroundImagePostion2
                .BackgroundImagePostion3 = Me.BackgroundImagePostion3

                .BackgroundImageAttachment = Me.BackgroundImageAttachment
                .BackgroundImageAttachment2 = Me.BackgroundImageAttachment2
                .BackgroundImageAttachment3 = Me.BackgroundImageAttachment3

                .BaseControlIdKey = Me.BaseControlIdKey
                .BorderColor = Me.BorderColor
                .BorderColor_Hover = Me.BorderColor_Hover
                .BorderStyle = Me.BorderStyle
                .BorderWidth = Me.BorderWidth
                .clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), clsSaveInfo)
                .ContentBinary = Me.ContentBinary
                .ContentName = Me.ContentName
                .ContentText = Me.ContentText
                .ControlTyp = Me.ControlTyp
                .Facebook_LikeButton_ColorType = Me.Facebook_LikeButton_ColorType
                .Facebook_LikeButton_Font = Me.Facebook_LikeButton_Font
                .Facebook_LikeButton_HasSendButton = Me.Facebook_LikeButton_HasSendButton
                .Facebook_LikeButton_ShowFaces = Me.Facebook_LikeButton_ShowFaces
                .Facebook_LikeButton_Style = Me.Facebook_LikeButton_Style
                .FontAlign = Me.FontAlign
                .FontAlign2 = Me.FontAlign2
                .FontBold = Me.FontBold
                .FontBold2 = Me.FontBold2
                .FontItalic = Me.FontItalic
                .FontItalic2 = Me.FontItalic2
                .FontName = Me.FontName
                .FontName2 = Me.FontName2
                .FontSize = Me.FontSize
                .FontSize2 = Me.FontSize2
                .FontStrikethrough = Me.FontStrikethrough
                .FontStrikethrough2 = Me.FontStrikethrough2
                .FontUnderline = Me.FontUnderline
                .FontUnderline2 = Me.FontUnderline2
                .ForegroundColor = Me.ForegroundColor
                .ForegroundColor2 = Me.ForegroundColor2
                .HeaderAlign = Me.HeaderAlign
                .HeaderHeight = Me.HeaderHeight
                .HeaderHeightType = Me.HeaderHeightType
                .HeaderText = Me.HeaderText
                .Height = Me.Height
                ' IdKey and, further down, PageIdKey are set while the new object still holds its
                ' initial empty sub-control lists, so their setters reach nothing; the cloned
                ' sub-controls keep the keys copied from their sources.
                .IdKey = Me.IdKey
                .ImageAlign = Me.ImageAlign
                .ImageHeight = Me.ImageHeight
                .ImageHeightType = Me.ImageHeightType

                .Margin = Me.Margin
                .Margin_Bottom = Me.Margin_Bottom
                .Margin_Left = Me.Margin_Left
                .Margin_Right = Me.Margin_Right
                .Margin_Top = Me.Margin_Top
                .MaterialGroupIdKey = Me.MaterialGroupIdKey
                .ProducerIdKey = Me.ProducerIdKey

                .Padding = Me.Padding
                .Padding_Bottom = Me.Padding_Bottom
                .Padding_Left = Me.Padding_Left
                .Padding_Right = Me.Padding_Right
                .Padding_Top = Me.Padding_Top

                .PageIdKey = Me.PageIdKey
                .PositionLeft = Me.PositionLeft
                .PositionLeftSizeType = Me.PositionLeftSizeType
                .PositionTop = Me.PositionTop
                .PositionTopSizeType = Me.PositionTopSizeType
                .PositionType = Me.PositionType
                .Radius = Me.Radius
                .Radius_Hover = Me.Radius_Hover
                .RowHeight = Me.RowHeight


                ' A Nothing source list becomes an empty list, so a clone never has Nothing in
                ' either sub-control list.
                .SubControls = New List(Of clsShopDesignPageControl)
                If Me.SubControls IsNot Nothing Then
                    For Each _item In Me.SubControls
                        .SubControls.Add(CType(_item.Clone, clsShopDesignPageControl))
                    Next
                End If
                .SubControls_Deleted = New List(Of clsShopDesignPageControl)
                If Me.SubControls_Deleted IsNot Nothing Then
                    For Each _item In Me.SubControls_Deleted
                        .SubControls_Deleted.Add(CType(_item.Clone, clsShopDesignPageControl))
                    Next
                End If

                .TabPosition = Me.TabPosition
                .TabWidth = Me.TabWidth
                .TabWitdhTyp = Me.TabWitdhTyp
                .TemplateIndex = Me.TemplateIndex
                .UrlLink = Me.UrlLink
                .Width = Me.Width
                .ZIndex = Me.ZIndex
            End With
            Return _New
        End Function
    End Class
End Class
