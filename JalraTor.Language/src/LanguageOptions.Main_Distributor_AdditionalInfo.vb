Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " Konstanten "

#End Region
#Region " Variablen "

#End Region
#Region " Eigenschaften "

#Region " Lieferanten "

#Region " Lieferanten - Zusatz - Register "

#Region " Hauptmaske "

#Region " Labels "

#Region " Überschrift "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Überschrift' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Überschrift'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Überschrift'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Überschrift'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Headline As Text

#End Region
#Region " Lieferanten "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DistributorNumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_CreditorNumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kategorie' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kategorie'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kategorie'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kategorie'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kategorie' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Category As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DistributorType As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see> ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see>.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see>.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see>.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferant seit' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DistributorSince As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Group As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Branche' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Branche'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Branche'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Branche'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Branche' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Trade As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Tour' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Tour' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Tour As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_TourSort As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Entfernung' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Entfernung'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Entfernung'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Entfernung'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Entfernung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Distance As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_ContactFrequency As Text

#End Region
#Region " Kontakt "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kontakt-Information' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Information'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Information'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Information'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kontakt-Information' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_ContactInfo As Text

#End Region
#Region " Sperre "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferantensperre' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferantensperre'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferantensperre'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferantensperre'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferantensperre' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DistributorLock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sperr-Information' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sperr-Information'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sperr-Information'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sperr-Information'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sperr-Information' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DistributorLockInfo As Text

#End Region
#Region " Sonstiges "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Other1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Other2 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Other3 As Text

#End Region
#Region " Firmen "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kostenstelle' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kostenstelle'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kostenstelle'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kostenstelle'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kostenstelle' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_CostCentre As Text

#End Region
#End Region
#End Region
#Region " Logo "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Logo' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Logo'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Logo'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Logo'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Logo' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_Logo As Text

#End Region
#Region " Einstellung für Übernahme von HV-Provisionsdaten in Faktura-Rechnung "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für <see cref="iAddress.Supplier_DocumentProvision_Link_Headline">'Haupt - Lieferanten-Zusatz - Einstellung für Übernahme von HV-Provisionsdaten in Faktura-Rechnung - Überschrift'</see> ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_Headline">'Haupt - Lieferanten-Zusatz - Einstellung für Übernahme von HV-Provisionsdaten in Faktura-Rechnung - Überschrift'</see>.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_Headline">'Haupt - Lieferanten-Zusatz - Einstellung für Übernahme von HV-Provisionsdaten in Faktura-Rechnung - Überschrift'</see>.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_Headline">'Haupt - Lieferanten-Zusatz - Einstellung für Übernahme von HV-Provisionsdaten in Faktura-Rechnung - Überschrift'</see>.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Einstellung für Übernahme von HV-Provisionsdaten in Faktura-Rechnung - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DocumentProvisionLinking_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für <see cref="iAddress.Supplier_DocumentProvision_Link_DocumentType">'Haupt - Lieferanten-Zusatz - Belegarten die zur Übernahme freigeschaltet werden'</see> ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_DocumentType">'Haupt - Lieferanten-Zusatz - Belegarten die zur Übernahme freigeschaltet werden'</see>.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_DocumentType">'Haupt - Lieferanten-Zusatz - Belegarten die zur Übernahme freigeschaltet werden'</see>.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_DocumentType">'Haupt - Lieferanten-Zusatz - Belegarten die zur Übernahme freigeschaltet werden'</see>.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Belegarten die zur Übernahme freigeschaltet werden' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DocumentProvisionLinking As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see> ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see>.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see>.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see>.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_AdditionalInfo_DocumentProvisionLinking_Article As Text

#End Region
#End Region

#End Region
#Region " Textfelder "
#Region " Hauptmaske "
#Region " Lieferanten - Zusatz "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_DistributorNumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_CreditorNumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kategorie' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kategorie'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kategorie'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kategorie'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kategorie' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Category As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_DistributorType As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see> ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see>.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see>.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für <see cref="iAddress.SinceDate">'Haupt - Lieferanten-Zusatz - Lieferant seit'</see>.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferant seit' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_DistributorSince As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Group As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Branche' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Branche'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Branche'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Branche'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Branche' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Trade As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Tour' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Tour' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Tour As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_TourSort As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Entfernung' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Entfernung'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Entfernung'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Entfernung'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Entfernung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Distance As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_ContactFrequency As Text

#End Region
#Region " Kontakt "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kontakt-Information' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Information'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Information'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kontakt-Information'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kontakt-Information' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_ContactInfo As Text

#End Region
#Region " Sperre "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sperr-Information' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sperr-Information'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sperr-Information'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sperr-Information'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sperr-Information' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_DistributorLockInfo As Text

#End Region
#Region " Sonstiges "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Other1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Other2 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Sonstige Info'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_Other3 As Text

#End Region
#Region " Firmen "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kostenstelle' ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kostenstelle'.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kostenstelle'.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für 'Haupt - Lieferanten-Zusatz - Kostenstelle'.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kostenstelle' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_CostCentre As Text

#End Region
#Region " Einstellung für Übernahme von HV-Provisionsdaten in Faktura-Rechnung "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see> ein.
    ''' </summary>
    ''' <value>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see>.
    ''' </value>
    ''' <returns>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see>.
    ''' </returns>
    ''' <remarks>
    ''' Die Beschriftung für <see cref="iAddress.Supplier_DocumentProvision_Link_ArticleType">'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol'</see>.
    ''' </remarks>
    <Category("Main_Distributor_AdditionalInfo"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Artikel der zur Übernahme in den Faktura-Beleg genutzt werden sol' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_AdditionalInfo_DocumentProvisionLinking_Article As Text

#End Region
#End Region
#End Region

#End Region

End Class
