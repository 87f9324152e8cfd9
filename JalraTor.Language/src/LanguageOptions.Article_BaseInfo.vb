' Holds the captions and messages for the article additional-info and article base-info screens
' inside the LanguageOptions partial class, each exposed as an Overridable property over its own
' backing field. The attributes steer designers and property grids: Category groups entries under
' a heading, Description supplies the German help text shown for the selected entry, and
' DesignerSerializationVisibility.Content tells the designer serializer to write out an object's
' contents rather than the object reference. Getters and setters are plain pass-throughs with no
' validation, defaulting or change notification, so a value read back is exactly the last one
' assigned, Nothing included. No property reads another, so the order of assignment does not
' matter.
Imports System.ComponentModel
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Article_AdditionalInfo"

    ''' <summary>
    ''' The Category string is how the grid groups entries, so every property meant to appear under
    ''' the same heading must carry exactly this text, character for character, and a misspelt one
    ''' forms a group of its own. The region name only folds code in the editor and has no effect on
    ''' grouping.
    ''' </summary>
    <Category("Article_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel - Nur zur Anzeige für die zugehörigen Artikel' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_AdditionalInfo_SetAsShowArticle As Text
        Get
            Return _rad_Article_AdditionalInfo_SetAsShowArticle
        End Get
        Set(value As Text)
            ' The value is stored without a null check or any validation, so assigning Nothing
            ' clears the caption and the getter then returns Nothing.
            _rad_Article_AdditionalInfo_SetAsShowArticle = value
        End Set
    End Property
    ''' <summary>
    ''' Same shape as the property above, but with its own field, so this caption can be changed or
    ''' overridden without touching the other two.
    ''' </summary>
    <Category("Article_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel - Eigenständig' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_AdditionalInfo_SetAsOwnArticle As Text
        Get
            Return _rad_Article_AdditionalInfo_SetAsOwnArticle
        End Get
        Set(value As Text)
            _rad_Article_AdditionalInfo_SetAsOwnArticle = value
        End Set
    End Property
    ''' <summary>
    ''' Third option in the same group. The three are independent properties rather than a
    ''' collection, so adding another option means adding another property and backing field.
    ''' </summary>
    <Category("Article_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel - Eigenständig mit Lagerhaltung plus zusätzliche Artikel' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_AdditionalInfo_SetAsOwnArticlePlus As Text
        Get
            Return _rad_Article_AdditionalInfo_SetAsOwnArticlePlus
        End Get
        Set(value As Text)
            _rad_Article_AdditionalInfo_SetAsOwnArticlePlus = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view column caption is typed String, unlike the Text labels around it, so it
    ''' carries a single plain value with no members of its own.
    ''' </summary>
    <Category("Article_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Zusatzinformation - Mengeneinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_AdditionalInfo_QuantityUnit As String
        Get
            ' Returns the stored string as is; an unset field yields Nothing rather than an empty
            ' string, so code that measures or concatenates the caption should allow for that.
            Return _lsv_clm_Article_AdditionalInfo_QuantityUnit
        End Get
        Set(value As String)
            _lsv_clm_Article_AdditionalInfo_QuantityUnit = value
        End Set
    End Property

    ''' <summary>
    ''' The message properties hold the whole question or notice text as one String, in contrast to
    ''' the Text-typed labels.
    ''' </summary>
    <Category("Article_AdditionalInfo"),
     Description("Hier geben Sie die Frage für 'Artikel - Zusatzinformation - Löschen der Zusatzinformation' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_AdditionalInfo_Delete As String
        Get
            ' Returns the text unchanged, with any #return# placeholder still in it, so whatever
            ' displays the message must turn the placeholder into a line break itself.
            Return _msg_Article_AdditionalInfo_Delete
        End Get
        Set(value As String)
            ' Stored verbatim; nothing here checks that a placeholder is spelt #return#, so a
            ' misspelt one stays in the text as typed.
            _msg_Article_AdditionalInfo_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The name is spelt ArticleAdditionalInfo without the underscore used by
    ''' msg_Article_AdditionalInfo_Delete, so anything that looks up these members by name must use
    ''' each spelling exactly as declared.
    ''' </summary>
    <Category("Article_AdditionalInfo"),
     Description("Hier geben Sie die Nachricht für 'Artikel - Zusatzinformation - Seriennummer-Prefix existiert bereits' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ArticleAdditionalInfo_SerialNumberPrefixExist As String
        Get
            ' Like the other message getters, this returns the raw text, placeholder included.
            Return _msg_ArticleAdditionalInfo_SerialNumberPrefixExist
        End Get
        Set(value As String)
            _msg_ArticleAdditionalInfo_SerialNumberPrefixExist = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same #return# convention and the same Category string, so it is listed next to
    ''' the other additional-info messages in the grid.
    ''' </summary>
    <Category("Article_AdditionalInfo"),
     Description("Hier geben Sie die Nachricht für 'Artikel - Zusatzinformation - Selektion nicht kompatible' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ArticleAdditionalInfo_SelectionNotCompatible As String
        Get
            ' Returns the stored message as is; an unassigned field yields Nothing.
            Return _msg_ArticleAdditionalInfo_SelectionNotCompatible
        End Get
        Set(value As String)
            _msg_ArticleAdditionalInfo_SelectionNotCompatible = value
        End Set
    End Property

#End Region

#Region "Article_BaseInfo"

    ''' <summary>
    ''' The category changes to Article_BaseInfo from here on, so the following properties appear
    ''' under a separate heading in the grid.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - E.K.-Information' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_BaseInfo As TextType
        Get
            Return _btn_Article_BaseInfo
        End Get
        Set(value As TextType)
            _btn_Article_BaseInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The headline labels come first. Each label that follows is a separate Text property, so
    ''' labels never share an instance through this code.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Überschrift' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_Headline As Text
        Get
            Return _lbl_Article_BaseInfo_Headline
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' A second headline, held in its own field, so it can differ from
    ''' lbl_Article_BaseInfo_Headline.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_Headline_Register As Text
        Get
            Return _lbl_Article_BaseInfo_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' The lbl_ labels in this region are paired by name with txt_ text-field captions further
    ''' down, for example this one with txt_Article_BaseInfo_Distributor. The pairs are stored in
    ''' separate fields, so changing one does not change its partner.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Lieferant' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_Distributor As Text
        Get
            Return _lbl_Article_BaseInfo_Distributor
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with txt_Article_BaseInfo_NetPrice; both are Text and serialized by content.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Netto-Preis' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_NetPrice As Text
        Get
            Return _lbl_Article_BaseInfo_NetPrice
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_NetPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with txt_Article_BaseInfo_CostPrice.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Einstand-Preis' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_CostPrice As Text
        Get
            Return _lbl_Article_BaseInfo_CostPrice
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_CostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with txt_Article_BaseInfo_Unit.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_Unit As Text
        Get
            Return _lbl_Article_BaseInfo_Unit
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_Unit = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with txt_Article_BaseInfo_LotPerUnit.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_LotPerUnit As Text
        Get
            Return _lbl_Article_BaseInfo_LotPerUnit
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_LotPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with txt_Article_BaseInfo_WeightPerUnit. The grid shows the Description text exactly
    ''' as written in the attribute.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_WeightPerUnit As Text
        Get
            Return _lbl_Article_BaseInfo_WeightPerUnit
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_WeightPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with txt_Article_BaseInfo_WeightPerArticle.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Menge per Artikel' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_WeightPerArticle As Text
        Get
            Return _lbl_Article_BaseInfo_WeightPerArticle
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_WeightPerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Volume per unit and volume per article are kept as separate labels, each with a matching
    ''' txt_ caption.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Volumen per Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_VolumePerUnit As Text
        Get
            Return _lbl_Article_BaseInfo_VolumePerUnit
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_VolumePerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with txt_Article_BaseInfo_VolumePerArticle.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Volumen per Artikel' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_VolumePerArticle As Text
        Get
            Return _lbl_Article_BaseInfo_VolumePerArticle
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_VolumePerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' A single label for the dimensions unit, with no matching txt_ property among those declared
    ''' here.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Abmaße - Einheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_DimensionsAttribute As Text
        Get
            Return _lbl_Article_BaseInfo_DimensionsAttribute
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_DimensionsAttribute = value
        End Set
    End Property

    ''' <summary>
    ''' One label covers all three dimensions, while the text-field captions at the end of the
    ''' region are split into length, width and height, so this one Text stands above three separate
    ''' fields.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Abmaße des Artikels in Länge / Breite / Höhe' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_Dimensions As Text
        Get
            Return _lbl_Article_BaseInfo_Dimensions
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_Dimensions = value
        End Set
    End Property

    ''' <summary>
    ''' A label with no txt_ counterpart among the properties declared here.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Preis-Einheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_PriceUnit As Text
        Get
            Return _lbl_Article_BaseInfo_PriceUnit
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_PriceUnit = value
        End Set
    End Property

    ''' <summary>
    ''' The covering-box info and covering-box weight labels are separate properties; neither has a
    ''' txt_ counterpart here.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Umkarton-Info' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_InfoCoveringBox As Text
        Get
            Return _lbl_Article_BaseInfo_InfoCoveringBox
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_InfoCoveringBox = value
        End Set
    End Property

    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Umkarton-Gewicht' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_WeightCoveringBox As Text
        Get
            Return _lbl_Article_BaseInfo_WeightCoveringBox
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_WeightCoveringBox = value
        End Set
    End Property

    ''' <summary>
    ''' The inner-package info labels are numbered 1 to 3 as separate properties rather than an
    ''' indexed collection, so adding a fourth level means adding another property and backing
    ''' field.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 1' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_InfoInnerPackages1 As Text
        Get
            Return _lbl_Article_BaseInfo_InfoInnerPackages1
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_InfoInnerPackages1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second of the numbered inner-package info labels, independent of the other two.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 2' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_InfoInnerPackages2 As Text
        Get
            Return _lbl_Article_BaseInfo_InfoInnerPackages2
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_InfoInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Third and last numbered inner-package info label.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 3' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_InfoInnerPackages3 As Text
        Get
            Return _lbl_Article_BaseInfo_InfoInnerPackages3
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_InfoInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' The numbered weight labels follow the same numbering as the info labels above. The matching
    ''' number is the only link between them; nothing here enforces it.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 1' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_WeightInnerPackages1 As Text
        Get
            Return _lbl_Article_BaseInfo_WeightInnerPackages1
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_WeightInnerPackages1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second numbered inner-package weight label.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 2' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_WeightInnerPackages2 As Text
        Get
            Return _lbl_Article_BaseInfo_WeightInnerPackages2
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_WeightInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Third numbered inner-package weight label.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 3' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_WeightInnerPackages3 As Text
        Get
            Return _lbl_Article_BaseInfo_WeightInnerPackages3
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_WeightInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with no txt_ property here; it is a plain Text label like the others.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Verpackungs-Code' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_PackageCode As Text
        Get
            Return _lbl_Article_BaseInfo_PackageCode
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_PackageCode = value
        End Set
    End Property

    ''' <summary>
    ''' The last label in the region; the txt_ text-field captions start after it.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Preis-Information' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BaseInfo_PriceInfo As Text
        Get
            Return _lbl_Article_BaseInfo_PriceInfo
        End Get
        Set(value As Text)
            _lbl_Article_BaseInfo_PriceInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The txt_ properties hold captions for the text fields themselves, as distinct from the lbl_
    ''' labels beside them. Both use Text and Content serialization, so the same non-Nothing
    ''' expectation on the backing field applies.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Lieferant' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_Distributor As Text
        Get
            Return _txt_Article_BaseInfo_Distributor
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_NetPrice.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Netto-Preis' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_NetPrice As Text
        Get
            Return _txt_Article_BaseInfo_NetPrice
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_NetPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_CostPrice.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Einstand-Preis' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_CostPrice As Text
        Get
            Return _txt_Article_BaseInfo_CostPrice
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_CostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_Unit.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_Unit As Text
        Get
            Return _txt_Article_BaseInfo_Unit
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_Unit = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_LotPerUnit.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_LotPerUnit As Text
        Get
            Return _txt_Article_BaseInfo_LotPerUnit
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_LotPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_WeightPerUnit.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_WeightPerUnit As Text
        Get
            Return _txt_Article_BaseInfo_WeightPerUnit
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_WeightPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_WeightPerArticle.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Artikel' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_WeightPerArticle As Text
        Get
            Return _txt_Article_BaseInfo_WeightPerArticle
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_WeightPerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_VolumePerUnit.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Volumen per Verpackungseinheit' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_VolumePerUnit As Text
        Get
            Return _txt_Article_BaseInfo_VolumePerUnit
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_VolumePerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption matching lbl_Article_BaseInfo_VolumePerArticle.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Volumen per Artikel' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_VolumePerArticle As Text
        Get
            Return _txt_Article_BaseInfo_VolumePerArticle
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_VolumePerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Length, width and height each get their own caption property under the single
    ''' lbl_Article_BaseInfo_Dimensions label, so each field can be captioned separately.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Abmaße des Artikels - Länge' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_Dimensions_Length As Text
        Get
            Return _txt_Article_BaseInfo_Dimensions_Length
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_Dimensions_Length = value
        End Set
    End Property

    ''' <summary>
    ''' Width caption, stored independently of length and height.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Abmaße des Artikels - Breite' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_Dimensions_Width As Text
        Get
            Return _txt_Article_BaseInfo_Dimensions_Width
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_Dimensions_Width = value
        End Set
    End Property

    ''' <summary>
    ''' Height caption, the last of the three dimension fields and the last property in the region.
    ''' </summary>
    <Category("Article_BaseInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Abmaße des Artikels - Höhe' ein."),
     DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_Dimensions_Height As Text
        Get
            Return _txt_Article_BaseInfo_Dimensions_Height
        End Get
        Set(value As Text)
            ' Like every setter in this part, this one only assigns the field; nothing in the
            ' property raises an event or updates another property when the value changes.
            _txt_Article_BaseInfo_Dimensions_Height = value
        End Set
    End Property

#End Region

End Class
