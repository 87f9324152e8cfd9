Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "UI - Controls - Article - Sales Info"

#Region "Labels"
    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Brutto)"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Brutto)' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_RecommendedRetailGrossPrice As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Umkarton-Info"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Umkarton-Info' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_InfoCoveringBox As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Umkarton-Gewicht"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Umkarton-Gewicht' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_WeightCoveringBox As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Info zur Innen-Verpackung 1"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 1' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_InfoInnerPackages1 As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Info zur Innen-Verpackung 2"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 2' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_InfoInnerPackages2 As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Info zur Innen-Verpackung 3"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 3' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_InfoInnerPackages3 As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Gewicht per Innen-Verpackung 1"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 1' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_WeightInnerPackages1 As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Gewicht per Innen-Verpackung 2"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 2' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_WeightInnerPackages2 As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Gewicht per Innen-Verpackung 3"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 3' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_WeightInnerPackages3 As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Verpackungs-Code"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Verpackungs-Code' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_PackageCode As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Preis-Information"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Preis-Information' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesInfo_PriceInfo As Text
#End Region

#Region "Textboxen"
    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Einstand-Preis"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Einstand-Preis' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_CostPrice As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Netto-Preis"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Netto-Preis' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_GrossPrice As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Verkaufsgröße"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Verkaufsgröße' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_SalesUnit As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Menge per Verpackungseinheit"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_LotPerUnit As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Menge per Verpackungseinheit"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_WeightPerUnit As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Menge per Artikel"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Menge per Artikel' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_WeightPerArticle As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Volumen per Verpackungseinheit"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Volumen per Verpackungseinheit' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_VolumePerUnit As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Volumen per Artikel"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Volumen per Artikel' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_VolumePerArticle As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Abmaße des Artikels - Länge"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Abmaße des Artikels - Länge' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_Dimensions_Length As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Abmaße des Artikels - Breite"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Abmaße des Artikels - Breite' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_Dimensions_Width As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Abmaße des Artikels - Höhe"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Abmaße des Artikels - Höhe' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_Dimensions_Height As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Netto)"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Netto)' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_RecommendedRetailPrice As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Brutto)"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Brutto)' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_RecommendedRetailGrossPrice As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Umkarton-Info"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Umkarton-Info' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_InfoCoveringBox As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Umkarton-Gewicht"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Umkarton-Gewicht' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_WeightCoveringBox As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Info zur Innen-Verpackung 1"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 1' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_InfoInnerPackages1 As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Info zur Innen-Verpackung 2"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 2' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_InfoInnerPackages2 As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Info zur Innen-Verpackung 3"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Info zur Innen-Verpackung 3' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_InfoInnerPackages3 As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Gewicht per Innen-Verpackung 1"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 1' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_WeightInnerPackages1 As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Gewicht per Innen-Verpackung 2"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 2' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_WeightInnerPackages2 As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Gewicht per Innen-Verpackung 3"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Gewicht per Innen-Verpackung 3' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_WeightInnerPackages3 As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Verpackungs-Code"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Verpackungs-Code' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_PackageCode As Text


    ''' <summary>
    ''' Textfeld-Beschriftung für "Artikel - V.K.-Information - Preis-Information"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - V.K.-Information - Preis-Information' ein."), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_SalesInfo_PriceInfo As Text
#End Region

#Region "Nachrichten"
    ''' <summary>
    ''' Nachricht für "Artikel - V.K.-Information - Löschen"
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'Artikel - V.K.-Information - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_SalesInfo_Delete As String


    ''' <summary>
    ''' Nachricht für "Artikel - V.K.-Information - Löschen in dieser Rubrik nicht möglich"
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'Artikel - V.K.-Information - Löschen in dieser Rubrik nicht möglich' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), Category("Article_SalesInfo"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_SalesInfo_Article_SalesInfo_DeleteNotPossible As String
#End Region

#End Region
#Region "UI - Controls - Article - Sales Price"

#Region "Schaltflächen"
    ''' <summary>
    ''' Schaltflächen-Beschriftung für "Artikel - V.K.-Staffel-Preise"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel -  V.K. Staffel-Preise' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property btn_Article_SalesPrice As TextType
#End Region

#Region "Labels"
    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Staffel-Preise - Überschrift"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Überschrift' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesPrice_Headline As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K.-Staffel-Preise - Überschrift der Auflistung"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Überschrift der Auflistung' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesPrice_Headline_Register As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K. Staffel-Preise - Preis gültig seit"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Preis gültig seit' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesPrice_ValidFrom As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K. Staffel-Preise - Preis-Information"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Preis-Information' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesPrice_Info As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K. Staffel-Preise - Preis-Kategorie"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Preis-Kategorie' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesPrice_PriceCategory As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K. Staffel-Preise - Beleg-Merkmal"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Beleg-Merkmal' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesPrice_DocumentNote As Text


    ''' <summary>
    ''' Label-Beschriftung für "Artikel - V.K. Staffel-Preise - Netto-Preis (ohne Staffel)"
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K. Staffel-Preise - Netto-Preis (ohne Staffel)' ein."), Category("Article_SalesPrice"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_SalesPrice_PriceNet As Text
#End Region

#End Region

End Class
