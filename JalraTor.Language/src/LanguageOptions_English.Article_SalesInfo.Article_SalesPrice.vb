' Exposes a block of text entries as read-write properties grouped under the categories
' Article_SalesInfo and Article_SalesPrice. Each property passes straight through to a backing
' field with the same name plus a leading underscore: the getter returns that field and the setter
' overwrites it. No value is validated, converted, defaulted or announced to listeners. Category
' groups the entries in a property grid, Description supplies the help text shown for the selected
' entry, and DesignerSerializationVisibility.Content tells the designer serializer to write out
' each value's contents. Every member overrides one declared on LanguageOptions, so code holding a
' LanguageOptions reference reaches these fields through virtual dispatch, and the properties can
' be set in any order.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English : Inherits LanguageOptions


    ' #####################################################
    ' ### Subject: Article_SalesInfo

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_WeightInnerPackages2 As Text
        Get
            ' Nothing is created lazily here, so if the setter was never called the caller gets
            ' whatever the backing field was initialised to, possibly Nothing, and must be
            ' prepared for that.
            Return _lbl_Article_SalesInfo_WeightInnerPackages2
        End Get
        Set(value As Text)
            ' The setter has no guard, so Nothing is accepted and stored, and whatever was
            ' assigned before can no longer be reached through this property.
            _lbl_Article_SalesInfo_WeightInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Each numbered entry has its own backing field, so assigning entry 3 leaves entry 2
    ''' untouched; the number in the name is the only link between them.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_WeightInnerPackages3 As Text
        Get
            ' Returns the field for entry 3 exactly as last assigned; no lookup by index happens,
            ' so adding an entry 4 would need its own property, field and base declaration.
            Return _lbl_Article_SalesInfo_WeightInnerPackages3
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_WeightInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' The lbl_ and txt_ PackageCode entries further down are kept in separate fields, so assigning
    ''' one never updates the other; a caller that wants both to match must set both.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Verpackungs-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_PackageCode As Text
        Get
            Return _lbl_Article_SalesInfo_PackageCode
        End Get
        Set(value As Text)
            ' Storing replaces the previous value for PackageCode only; no other property reads
            ' this field in this class part.
            _lbl_Article_SalesInfo_PackageCode = value
        End Set
    End Property

    ''' <summary>
    ''' Attribute arguments in Visual Basic must be compile-time constants, so this Description text
    ''' is fixed when the code is compiled and cannot be localised at run time through this
    ''' attribute.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Preis-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesInfo_PriceInfo As Text
        Get
            Return _lbl_Article_SalesInfo_PriceInfo
        End Get
        Set(value As Text)
            ' Plain assignment, so setting the same value twice has no side effect beyond the
            ' repeated store.
            _lbl_Article_SalesInfo_PriceInfo = value
        End Set
    End Property


    ''' <summary>
    ''' The txt_ entries start here and use the same Text type as the lbl_ entries above, so a
    ''' property grid offers them the same editor.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Einstand-Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_CostPrice As Text
        Get
            Return _txt_Article_SalesInfo_CostPrice
        End Get
        Set(value As Text)
            ' The cost-price entry is stored on its own; nothing in this class derives it from, or
            ' compares it with, any other price entry.
            _txt_Article_SalesInfo_CostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' The grid shows the Description string verbatim, independent of the property name, so
    ''' renaming the property or editing the text affects only the one that was changed.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Netto-Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_GrossPrice As Text
        Get
            Return _txt_Article_SalesInfo_GrossPrice
        End Get
        Set(value As Text)
            ' Assignment only; the entry is not recalculated from any net entry in this class.
            _txt_Article_SalesInfo_GrossPrice = value
        End Set
    End Property

    ''' <summary>
    ''' SalesUnit, LotPerUnit and WeightPerUnit form a run of per-unit entries, each with its own
    ''' field, so they can be filled in any order.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Verpackungseinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_SalesUnit As Text
        Get
            Return _txt_Article_SalesInfo_SalesUnit
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_SalesUnit = value
        End Set
    End Property

    ''' <summary>
    ''' LotPerUnit and the following WeightPerUnit carry identical Description strings, so a grid
    ''' user tells them apart only by the property name.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_LotPerUnit As Text
        Get
            Return _txt_Article_SalesInfo_LotPerUnit
        End Get
        Set(value As Text)
            ' Stores the LotPerUnit value without touching the WeightPerUnit field that follows.
            _txt_Article_SalesInfo_LotPerUnit = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_WeightPerUnit As Text
        Get
            Return _txt_Article_SalesInfo_WeightPerUnit
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_WeightPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' The per-article entries mirror the per-unit ones above but are stored separately; nothing
    ''' here multiplies or divides between unit and article values.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Menge per Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_WeightPerArticle As Text
        Get
            Return _txt_Article_SalesInfo_WeightPerArticle
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_WeightPerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Volume entries follow the same split as weight, per unit first and then per article, each
    ''' backed by its own field.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Volumen per Verpackungseinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_VolumePerUnit As Text
        Get
            Return _txt_Article_SalesInfo_VolumePerUnit
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_VolumePerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from VolumePerUnit; changing one leaves the other as it was.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Volumen per Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_VolumePerArticle As Text
        Get
            Return _txt_Article_SalesInfo_VolumePerArticle
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_VolumePerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Length, width and height are three independent entries; no combined dimensions value is
    ''' built from them in this class.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Abmaße des Artikels - Länge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_Dimensions_Length As Text
        Get
            Return _txt_Article_SalesInfo_Dimensions_Length
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_Dimensions_Length = value
        End Set
    End Property

    ''' <summary>
    ''' Width sits between length and height only in source order; property grids may sort entries
    ''' alphabetically within the category, so the displayed order can differ.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Abmaße des Artikels - Breite' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_Dimensions_Width As Text
        Get
            Return _txt_Article_SalesInfo_Dimensions_Width
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_Dimensions_Width = value
        End Set
    End Property

    ''' <summary>
    ''' Height is the last of the three dimension entries and behaves exactly like the other two.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Abmaße des Artikels - Höhe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_Dimensions_Height As Text
        Get
            Return _txt_Article_SalesInfo_Dimensions_Height
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_Dimensions_Height = value
        End Set
    End Property


    ''' <summary>
    ''' The net and gross recommended-price entries that follow are stored independently; neither
    ''' getter derives one from the other, so both must be set explicitly.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Netto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_RecommendedRetailPrice As Text
        Get
            Return _txt_Article_SalesInfo_RecommendedRetailPrice
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_RecommendedRetailPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Because there is no conversion between the two entries, assigning only the net entry leaves
    ''' this gross entry at its previous value.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Brutto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_RecommendedRetailGrossPrice As Text
        Get
            Return _txt_Article_SalesInfo_RecommendedRetailGrossPrice
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_RecommendedRetailGrossPrice = value
        End Set
    End Property

    ''' <summary>
    ''' The covering-box info and weight entries are a pair with separate fields, so clearing one
    ''' with Nothing does not affect the other.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Umkarton-Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_InfoCoveringBox As Text
        Get
            Return _txt_Article_SalesInfo_InfoCoveringBox
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_InfoCoveringBox = value
        End Set
    End Property

    ''' <summary>
    ''' Assignment replaces only the covering-box weight field.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Umkarton-Gewicht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_WeightCoveringBox As Text
        Get
            Return _txt_Article_SalesInfo_WeightCoveringBox
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_WeightCoveringBox = value
        End Set
    End Property

    ''' <summary>
    ''' Inner-package entries come in three numbered slots for info and three for weight, six fields
    ''' in all, each addressed only by its own property.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_InfoInnerPackages1 As Text
        Get
            Return _txt_Article_SalesInfo_InfoInnerPackages1
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_InfoInnerPackages1 = value
        End Set
    End Property

    ''' <summary>
    ''' Slot 2 of the info entries; independent of slots 1 and 3.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_InfoInnerPackages2 As Text
        Get
            Return _txt_Article_SalesInfo_InfoInnerPackages2
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_InfoInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Slot 3 of the info entries; nothing here limits how many slots a caller may use or requires
    ''' them to be filled in sequence.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_InfoInnerPackages3 As Text
        Get
            Return _txt_Article_SalesInfo_InfoInnerPackages3
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_InfoInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' The txt_ weight slots 1 to 3 start here and are separate from the lbl_ weight slots 2 and 3
    ''' declared at the top.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_WeightInnerPackages1 As Text
        Get
            Return _txt_Article_SalesInfo_WeightInnerPackages1
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_WeightInnerPackages1 = value
        End Set
    End Property

    ''' <summary>
    ''' Slot 2 of the txt_ weight entries; stored apart from
    ''' lbl_Article_SalesInfo_WeightInnerPackages2.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_WeightInnerPackages2 As Text
        Get
            Return _txt_Article_SalesInfo_WeightInnerPackages2
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_WeightInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Slot 3 of the txt_ weight entries, the last of the inner-package group.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_WeightInnerPackages3 As Text
        Get
            Return _txt_Article_SalesInfo_WeightInnerPackages3
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_WeightInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' txt_ counterpart to lbl_Article_SalesInfo_PackageCode, with its own backing field.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Verpackungs-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_PackageCode As Text
        Get
            Return _txt_Article_SalesInfo_PackageCode
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_PackageCode = value
        End Set
    End Property

    ''' <summary>
    ''' txt_ counterpart to lbl_Article_SalesInfo_PriceInfo; the two are never synchronised here.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Preis-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesInfo_PriceInfo As Text
        Get
            Return _txt_Article_SalesInfo_PriceInfo
        End Get
        Set(value As Text)
            _txt_Article_SalesInfo_PriceInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The Description joins two literals with vbCrLf, which is allowed in an attribute because
    ''' vbCrLf is a compile-time constant, so the help text appears on two lines in the grid.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - V.K.-Information - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_SalesInfo_Delete As String
        Get
            ' Unlike the Text entries above, this one is a plain String, so a grid edits it
            ' directly as text.
            Return _msg_Article_SalesInfo_Delete
        End Get
        Set(value As String)
            ' The string is stored exactly as given; any #return# placeholder it contains is left
            ' in place here and is not turned into a line break by this setter.
            _msg_Article_SalesInfo_Delete = value
        End Set
    End Property


    ' #####################################################
    ' ### Subject: Article_SalesPrice

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel -  V.K.-Preise' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_SalesPrice As TextType
        Get
            Return _btn_Article_SalesPrice
        End Get
        Set(value As TextType)
            _btn_Article_SalesPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Headline and register-headline entries are two separate fields, so a caller can give the two
    ''' headings different values.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_Headline As Text
        Get
            Return _lbl_Article_SalesPrice_Headline
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_Headline = value
        End Set
    End Property

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_Headline_Register As Text
        Get
            Return _lbl_Article_SalesPrice_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' The valid-from entry here is kept separately from the String column entry of the same name
    ''' at the end.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Preis gültig seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_ValidFrom As Text
        Get
            Return _lbl_Article_SalesPrice_ValidFrom
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_ValidFrom = value
        End Set
    End Property

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Preis-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_Info As Text
        Get
            Return _lbl_Article_SalesPrice_Info
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The lbl_ and txt_ price-category entries are independent fields, in the same way as the
    ''' SalesInfo pairs.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Preis-Kategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_PriceCategory As Text
        Get
            Return _lbl_Article_SalesPrice_PriceCategory
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_PriceCategory = value
        End Set
    End Property

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_DocumentNote As Text
        Get
            Return _lbl_Article_SalesPrice_DocumentNote
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' The net and gross price entries are separate; nothing in this class computes one from the
    ''' other.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Netto-Preis (ohne Staffel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_PriceNet As Text
        Get
            Return _lbl_Article_SalesPrice_PriceNet
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_PriceNet = value
        End Set
    End Property

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - NeBruttotto-Preis (ohne Staffel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_PriceGross As Text
        Get
            Return _lbl_Article_SalesPrice_PriceGross
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_PriceGross = value
        End Set
    End Property

    ''' <summary>
    ''' The scale and price headline entries sit side by side but are stored and returned
    ''' independently.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Preis gültig ab - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_Scale_Headline As Text
        Get
            Return _lbl_Article_SalesPrice_Scale_Headline
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_Scale_Headline = value
        End Set
    End Property

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Preise - Staffel-Preis - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_SalesPrice_Price_Headline As Text
        Get
            Return _lbl_Article_SalesPrice_Price_Headline
        End Get
        Set(value As Text)
            _lbl_Article_SalesPrice_Price_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' The txt_ entries of this category mirror the lbl_ entries above one for one: Info,
    ''' PriceCategory, DocumentNote, PriceNet and PriceGross.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Preise - Information für die Preis-Staffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesPrice_Info As Text
        Get
            Return _txt_Article_SalesPrice_Info
        End Get
        Set(value As Text)
            _txt_Article_SalesPrice_Info = value
        End Set
    End Property

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Preise - Preis-Kategorie der Preis-Staffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesPrice_PriceCategory As Text
        Get
            Return _txt_Article_SalesPrice_PriceCategory
        End Get
        Set(value As Text)
            _txt_Article_SalesPrice_PriceCategory = value
        End Set
    End Property

    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Preise - Beleg-Merkmal der Preis-Staffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesPrice_DocumentNote As Text
        Get
            Return _txt_Article_SalesPrice_DocumentNote
        End Get
        Set(value As Text)
            _txt_Article_SalesPrice_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Net entry for the price without scaling; assigning it does not touch the gross entry below.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Preise - Artikel-Preis (Netto) der Preis-Staffel ohne Staffelung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesPrice_PriceNet As Text
        Get
            Return _txt_Article_SalesPrice_PriceNet
        End Get
        Set(value As Text)
            _txt_Article_SalesPrice_PriceNet = value
        End Set
    End Property

    ''' <summary>
    ''' Gross entry for the price without scaling, stored only in its own field.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Preise - Artikel-Preis (Brutto) der Preis-Staffel ohne Staffelung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_SalesPrice_PriceGross As Text
        Get
            Return _txt_Article_SalesPrice_PriceGross
        End Get
        Set(value As Text)
            _txt_Article_SalesPrice_PriceGross = value
        End Set
    End Property


    ''' <summary>
    ''' This last entry is a plain String; assigning Nothing is stored as is, so a caller that fills
    ''' a column header from it must handle Nothing itself.
    ''' </summary>
    <Category("Article_SalesPrice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - V.K.-Preise - Preis gültig seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_SalesPrice_ValidFrom As String
        Get
            Return _lsv_clm_Article_SalesPrice_ValidFrom
        End Get
        Set(value As String)
            ' Stores the column text without touching the lbl_ValidFrom entry that shares its
            ' meaning.
            _lsv_clm_Article_SalesPrice_ValidFrom = value
        End Set
    End Property

End Class
