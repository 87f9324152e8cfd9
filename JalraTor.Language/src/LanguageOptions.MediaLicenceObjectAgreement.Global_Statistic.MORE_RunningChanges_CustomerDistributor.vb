' Holds the editable caption texts for three screen areas: the global statistic tables and menus,
' the object-agreement statistic, and the running change of a customer's distributor by preset.
' Every member is an auto-implemented Overridable property with no logic of its own, so a value is
' only what a caller assigns or a subclass override returns, and String captions stay Nothing
' until set. The Category attribute groups the properties by region name in a property grid, and
' the German Description becomes the editing hint shown there. Where
' DesignerSerializationVisibility.Content is applied, the designer serializer writes out the
' value's own members rather than treating it as one replaceable reference.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " Global_Statistic"
    ''' <summary>
    ''' Caption for the November cell of the global statistic table, a String grouped under
    ''' Global_Statistic; with no initializer it reads Nothing until a language set assigns it.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - November' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Global_Statistic_November As String

    ''' <summary>
    ''' Caption for the December cell, the last month before the total column; same String, category
    ''' and serialization settings as the November caption.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Dezember' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Global_Statistic_December As String
    ''' <summary>
    ''' Caption for the total ("Gesamt") cell that follows the month cells in the global statistic
    ''' table.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Gesamt' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Global_Statistic_Sum As String

    ''' <summary>
    ''' Context-menu caption for the licence statistic; from here to the end of the region no
    ''' DesignerSerializationVisibility attribute is given, so the default Visible setting applies.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Lizenzstatistik' an.")> _
    Public Overridable Property Other_Statistic_LicenceStatistic As String
    ''' <summary>
    ''' Context-menu caption for the article statistic, one of the sibling entries in the same
    ''' Global_Statistic menu group.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Artikelstatistik' an.")> _
    Public Overridable Property Other_Statistic_ArticleStatistic As String
    ''' <summary>
    ''' Context-menu caption for the customer statistic entry.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Kundenstatistik' an.")> _
    Public Overridable Property Other_Statistic_CustomerStatistic As String
    ''' <summary>
    ''' Context-menu caption for the statistic the Description calls "Lieferantstatistik"; the
    ''' property name uses Distributor for that word.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Lieferantstatistik' an.")> _
    Public Overridable Property Other_Statistic_DistributorStatistic As String
    ''' <summary>
    ''' Context-menu caption for the agent ("Vertreter") statistic entry.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Vertreterstatistik' an.")> _
    Public Overridable Property Other_Statistic_AgentStatistic As String
    ''' <summary>
    ''' Context-menu caption for the association ("Verband") statistic entry.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Verbandstatistik' an.")> _
    Public Overridable Property Other_Statistic_AssociationStatistic As String
    ''' <summary>
    ''' Context-menu caption for the object statistic, the last of the Other_Statistic entries in
    ''' this region.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Objektstatistik' an.")> _
    Public Overridable Property Other_Statistic_ObjectStatistic As String

    ''' <summary>
    ''' Context-menu caption for choosing which columns the statistic table shows; the mnu_ prefix
    ''' sets it apart from the Other_Statistic entries above.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Spalten auswählen' an.")> _
    Public Overridable Property mnu_Global_Statistic_SelectColumns As String

    ''' <summary>
    ''' Caption for the popup-menu entry that shows a document ("Beleg anzeigen") from the statistic
    ''' view.
    ''' </summary>
    <System.ComponentModel.Category("Global_Statistic")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Beleg anzeigen' an.")> _
    Public Overridable Property mnu_Global_Statistic_StatisticShow_ShowDocument As String
#End Region

#Region " MediaLicenceObjectAgreement"
    ''' <summary>
    ''' Headline label of the object-agreement statistic; typed as Text rather than String, so the
    ''' Content setting makes the designer write out the Text value's members.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Vertragsstatistik - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MediaLicenceObjectAgreement_Headline As Text

    ''' <summary>
    ''' Button caption for opening the object-agreement statistic; typed as TextType, a different
    ''' type from the Text used for labels, so the two cannot be assigned to each other without a
    ''' conversion.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Objekt-Vertragsstatistik' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_MediaLicenceObjectAgreement As TextType

    ''' <summary>
    ''' Cell caption for the number of objects; unlike the Text and TextType members of this region,
    ''' the cell captions are plain Strings.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Objekte' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_ObjectCount As String
    ''' <summary>
    ''' Cell caption for the cumulative object count, the running-total companion of the caption
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Objekte kumuliert' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_ObjectCountCumulative As String
    ''' <summary>
    ''' Cell caption for the number of agreements.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCount As String
    ''' <summary>
    ''' Cell caption for the cumulative agreement count, paired with the plain count the same way
    ''' the object counts are paired.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge kumuliert' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCountCumulative As String
    ''' <summary>
    ''' Cell caption for the net sum of the agreements.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Nettosumme der Verträge' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementSum As String
    ''' <summary>
    ''' Cell caption for the summed creation costs ("Erstellungskosten") of the agreements; the name
    ''' uses Building for that cost.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Summe der Erstellungskosten der Verträge' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementSumBuilding As String
    ''' <summary>
    ''' Cell caption for the invoiced ("fakturierte") sum of the agreements, named FaktSum.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Fakturierte Summe der Verträge' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementFaktSum As String

    ''' <summary>
    ''' Cell caption for the average number of agreements per object; this and the next two captions
    ''' form the per-object average group.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge zum Objekt im Durchschnitt' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCountObjectAverage As String
    ''' <summary>
    ''' Cell caption for the average net sum of agreements per object; the German Description
    ''' repeats "der Verträge" as written.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Nettosumme der Verträge der Verträge zum Objekt im Durchschnitt' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementSumObjectAverage As String
    ''' <summary>
    ''' Cell caption for the average creation cost per object, closing the per-object average group.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Erstellungskosten zum Objekt im Durchschnitt' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementSumBuildingObjectAverage As String

    ''' <summary>
    ''' Cell caption for the average number of agreements per customer; this group mirrors the
    ''' per-object averages above with Customer in place of Object.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge zum Kunde im Durchschnitt' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCountCustomerAverage As String
    ''' <summary>
    ''' Cell caption for the average net sum of agreements per customer.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Nettosumme der Verträge der Verträge zum Kunde im Durchschnitt' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementSumCustomerAverage As String
    ''' <summary>
    ''' Cell caption for the average creation cost per customer, closing the per-customer average
    ''' group.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Erstellungskosten zum Kunde im Durchschnitt' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementSumBuildingCustomerAverage As String

    ''' <summary>
    ''' Cell caption for the count of agreements marked 'on air'; the Description's inner quotes are
    ''' plain characters inside the String literal and need no escaping.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge 'on air' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCountOnAir As String
    ''' <summary>
    ''' Cell caption for the cumulative 'on air' agreement count.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge 'on air' kumuliert' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCountOnAirCumulative As String

    ''' <summary>
    ''' Cell caption the Description labels 'on air - eingetragen'; the property name calls it Diff.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge 'on air - eingetragen' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCountDiff As String
    ''' <summary>
    ''' Cumulative companion of the Diff caption, the last cell caption of the object-agreement
    ''' region.
    ''' </summary>
    <System.ComponentModel.Category("MediaLicenceObjectAgreement")> _
    <System.ComponentModel.Description("Hier geben Sie die Zellen-Beschriftung für 'Haupt - Objekt-Vertragsstatistik - Anzahl der Verträge 'on air - eingetragen' kumuliert' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_MediaLicenceObjectAgreement_AgreementCountDiffCumulative As String
#End Region

#Region " MORE_RunningChanges_CustomerDistributor"
    ''' <summary>
    ''' Start button caption for the running change of a customer's distributor by preset; typed
    ''' TextType like the other button in this class.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Start' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_MORE_RunningChanges_CustomerDistributor_Start As TextType
    ''' <summary>
    ''' Headline label of the running-change screen, typed Text like the other labels here.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_Headline As Text
    ''' <summary>
    ''' Info label of the running-change screen; a second, separate InfoMore label follows.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Info' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_Info As Text
    ''' <summary>
    ''' Label for the additional information ("Weitere Info") shown beside the first info label.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Weitere Info' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_InfoMore As Text
    ''' <summary>
    ''' Label for the preset distributor at the customer, the value the running change applies.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde Voreinstellung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_Distributor As Text
    ''' <summary>
    ''' Label for the kind of edit ("Art der Bearbeitung") to be performed.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_EditType As Text
    ''' <summary>
    ''' Label for the customer type ("Kunden-Art"); the property name calls it MainType.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Kunden-Art' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_MainType As Text
    ''' <summary>
    ''' Label for the agent ("Vertreter") field of the running-change screen.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Vertreter' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_Agent As Text
    ''' <summary>
    ''' Label for the dispatch type ("Versand-Art").
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Versand-Art' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_Dispatch As Text
    ''' <summary>
    ''' Label for the contact start ("Kontakt-Start"), the first of three contact labels.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Kontakt-Start' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_ContactStart As Text
    ''' <summary>
    ''' Label for the contact rhythm; the property name keeps the German spelling Rhythmus.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Kontakt-Rhythmus' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_ContactRhythmus As Text
    ''' <summary>
    ''' Label for the contact info, the last caption of this region and of the class.
    ''' </summary>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Kontakt-Info' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_MORE_RunningChanges_CustomerDistributor_ContactInfo As Text
#End Region

End Class
