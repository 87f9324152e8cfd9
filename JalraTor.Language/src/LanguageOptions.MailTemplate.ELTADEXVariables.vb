' Declares one part of the partial LanguageOptions class: the caption slots for the mail-template
' variable list, covering contract article and position fields, the ELTADEX contract fields and
' the shop fields. Each slot is an overridable auto-property of type Language.Text with the same
' three System.ComponentModel attributes. As a result, a PropertyGrid files each one under the
' MailTemplate category and shows its German Description as help text. A designer serializer also
' writes out the contents of the held object rather than one value. The properties share no state
' and need no call order, and Visual Basic merges them with the other parts of LanguageOptions
' into one type.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Templates"

    ''' <summary>
    ''' PropertyGrid groups by the Category text as a plain string, so every property here must
    ''' spell "MailTemplate" identically. Otherwise it appears under a separate group of its own.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel2_ArtikelBezeichnung3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article2_ArticleDescription3 As Language.Text

    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells a designer serializer to descend into the
    ''' Language.Text object's own public properties and write those. It does not assign a single
    ''' new value to this property, so nothing is written for a slot whose object is Nothing when
    ''' serialization runs.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel2_Preis' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article2_Price As Language.Text

    ''' <summary>
    ''' The Article3 entries repeat the article pattern with the index 3 in both the name and the
    ''' Description. The index is part of each name, with no array or loop behind it, so a further
    ''' article would need a complete new set of properties.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel3_Matchcode ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article3_Matchcode As Language.Text

    ''' <summary>
    ''' An auto-property declared without an initializer starts as Nothing. Code that reads it
    ''' before another part of the class assigns a Language.Text has to handle that case.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel3_ArtikelBezeichnung1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article3_ArticleDescription1 As Language.Text

    ''' <summary>
    ''' Overridable lets a derived language class replace the getter and setter. Such an override
    ''' bypasses this auto-property's backing field unless it goes through MyBase explicitly.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel3_ArtikelBezeichnung2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article3_ArticleDescription2 As Language.Text

    ''' <summary>
    ''' Each article here has three description slots (1 to 3), while the position group below has
    ''' five. These counts come only from the declared properties, not from any setting.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel3_ArtikelBezeichnung3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article3_ArticleDescription3 As Language.Text

    ''' <summary>
    ''' None of these properties has an Implements clause, so none of them fulfils a member of
    ''' iLanguage_KanBan. Visual Basic maps interface members only through an explicit clause.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel3_Preis' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article3_Price As Language.Text

    ''' <summary>
    ''' Unlike the Article2 and Article3 entries, position entries carry no index in either the name
    ''' or the Description. So there is exactly one caption per position field.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Artikelnummer' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleNumber As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_ArtikelnummerLieferant' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_DistributorArticleNumber As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_ArtikelBezeichnung 1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription1 As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_ArtikelBezeichnung 2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription2 As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_ArtikelBezeichnung 3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription3 As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_ArtikelBezeichnung 4' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription4 As Language.Text

    ''' <summary>
    ''' ArticleDescription5 is the highest position description slot. A sixth needs its own property
    ''' with all three attributes copied exactly, or it will sit in another grid category or lose
    ''' content serialization.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_ArtikelBezeichnung 5' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription5 As Language.Text

    ''' <summary>
    ''' The grid shows the Description text while callers use the property name. This slot is
    ''' therefore found in code by its English name, even though the German variable name in its
    ''' Description differs.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Menge' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_Lot As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Preis' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_Price As Language.Text

    ''' <summary>
    ''' AllowancePercent and AllowanceSum are separate captions. Nothing here derives one from the
    ''' other, so each has to be filled on its own.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_RabattProzent' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_AllowancePercent As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_RabattSumme' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_AllowanceSum As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Summe' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_Sum As Language.Text

    ''' <summary>
    ''' Sum and NetSum are likewise independent slots. A language that sets one and not the other
    ''' leaves the second at whatever value it already holds.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_NettoSumme' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Position_NetSum As Language.Text

    ''' <summary>
    ''' The ELTADEX group starts here. Its date entries differ only by base date and day offset, and
    ''' each offset has its own property. A new offset, such as 21 days, needs a new property; it
    ''' cannot be built from an existing one.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SendeDatumStart' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStart As Language.Text

    ''' <summary>
    ''' Callers and any designer-generated code refer to this property by its exact name as
    ''' declared. Changing the name means changing each of those references as well.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SendeDatumEnde' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SenDatedEnd As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SendeDatumStartPlus28Tage' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStartPlus28Days As Language.Text

    ''' <summary>
    ''' Day offsets exist only in property names. The today-based slots cover 7, 14 and 28 days,
    ''' while the send-start base has only 28; for example, a 7-day offset from the send start has
    ''' no caption slot.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_HeuteDatumPlus7Tage' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus7Days As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_HeuteDatumPlus14Tage' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus14Days As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_HeuteDatumPlus28Tage' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus28Days As Language.Text

    ''' <summary>
    ''' DocumentEnd starts the non-date ELTADEX entries. From here the names no longer encode a base
    ''' date or an offset.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_Unterlagenschluss' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_DocumentEnd As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_Aktualisierungsflatrate' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_Flatrate As Language.Text

    ''' <summary>
    ''' SumPerYear and NetSumPerYear mirror the position Sum/NetSum pair but are distinct
    ''' properties. Setting the position captions does not fill these.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SummeProJahr' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SumPerYear As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_NettoSummeProJahr' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_NetSumPerYear As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Standort' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_Location As Language.Text

    ''' <summary>
    ''' Spotlink, Package, SpotLength and SpotFrequency follow the same Description path prefix,
    ''' 'Vertrag - ELTADEX', as the entries above. The grid's help text thus shows them at the same
    ''' level.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Spotlink' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_Spotlink As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Paket' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_Package As Language.Text

    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Spotlänge' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SpotLength As Language.Text

    ''' <summary>
    ''' SpotFrequency is the last slot whose Description path still includes 'Vertrag'.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Spothäufigkeit' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SpotFrequency As Language.Text

    ''' <summary>
    ''' The Description path here leaves out the "Vertrag" level, while the property name keeps the
    ''' Agreement_ELTADEX prefix. The grid shows the Description and code binds to the name, so the two
    ''' can be worded apart without affecting each other.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - ELTADEX - Standort-Block' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_ObjectBlock As Language.Text

    ''' <summary>
    ''' The shop entries use their own Shop prefix in both the name and the Description path, with
    ''' 'Shop' directly under 'Variable'. No Agreement level sits between them.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Shop_Name' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Shop_Name As Language.Text

    ''' <summary>
    ''' Shop_Link is the final slot in the Templates region. Any new mail-template variable added
    ''' here needs the same Category, Description and DesignerSerializationVisibility attributes to
    ''' behave like its siblings in the grid and in serialization.
    ''' </summary>
    <Category("MailTemplate"),
     Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Shop_Link' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Shop_Link As Language.Text


#End Region

End Class
