' Holds the caption texts for the report search filter's record limit and for the shop interface's
' export, import, selection and list-column screens, each as an auto-implemented Overridable
' property with no logic of its own. Every property carries three System.ComponentModel
' attributes: Category sets the group a property grid files it under, Description supplies the
' German help text shown beneath it, and DesignerSerializationVisibility.Content tells a designer
' serializer to write the property's contents rather than a reference. Values enter only by
' assignment and leave only by reads, so no call order is needed. Properties typed Text hold a
' structured caption, and those typed String hold a single plain entry or column header.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Report - Event"
#Region "Report - Search - LimitRecords ----------"
    ''' <summary>
    ''' First of the record-limit captions grouped under Report_Event; its description asks for the
    ''' label text of the option that switches the record limit on. Because the property is typed
    ''' Text, Content visibility makes a serializer descend into the members of the assigned Text
    ''' instance instead of storing a reference, so changing the type to String would change what
    ''' gets persisted.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Begrenzung der Datensätze - Begrenzung aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_LimitRecords_Selection As Text

    ''' <summary>
    ''' Caption for the explanatory label under the limit option. Like every property here it is
    ''' auto-implemented, so a read returns Nothing until something assigns a value.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Begrenzung der Datensätze - Begrenzung Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_LimitRecords_SelectionInfo As Text

    ''' <summary>
    ''' Label caption for the presort choice that decides which records the limit keeps; the
    ''' selectable presort entries themselves are the three String properties in the Combo-Box
    ''' region below, so renaming this label does not change those entries.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Begrenzung der Datensätze - Vorsortierung für Begrenzung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_LimitRecords_Presort As Text

    ''' <summary>
    ''' The description separates the label caption for the record count from the caption of its
    ''' text field in the next property; the two must stay distinct members, because one names the
    ''' label and the other the input field beside it.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Begrenzung der Datensätze - Anzahl der Datensätze' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_LimitRecords_CountRecords As Text

    ''' <summary>
    ''' Caption for the text field where the number of records is entered; only the caption lives
    ''' here, the entered number is not stored in this class.
    ''' </summary>
    <System.ComponentModel.Category("Report_Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Begrenzung der Datensätze - Anzahl der Datensätze' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_LimitRecords_CountRecords As Text

    ''' <summary>
    ''' One of two radio-button captions whose descriptions say the record count refers either to
    ''' the first or to the last records; each is a separate Text property, so translating one
    ''' leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Report - Suchauswahl - Begrenzung der Datensätze - Anzahl bezieht sich auf die 'ersten' Datensätze' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Report_SearchFilter_LimitRecords_FirstRecords As Text

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Report - Suchauswahl - Begrenzung der Datensätze - Anzahl bezieht sich auf die 'letzten' Datensätze' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Report_SearchFilter_LimitRecords_LastRecords As Text

#Region "Combo-Box Daten"
    ''' <summary>
    ''' Unlike the Text captions above, the three combo-box entries are plain String values grouped
    ''' under ComboBoxItem. Their descriptions name the presort fields start date, end date and
    ''' title of the event data, in that order.
    ''' </summary>
    <System.ComponentModel.Category("ComboBoxItem")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Report - Suchauswahl - Begrenzung der Datensätze - Vorsortierung - Ereignis-Daten - Start-Datum' ein.' an")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_Report_SearchFilter_LimitRecords_Presort_Event_Startdatum As String

    ''' <summary>
    ''' Entry for presorting by the event end date, the counterpart of the start-date entry above.
    ''' </summary>
    <System.ComponentModel.Category("ComboBoxItem")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Report - Suchauswahl - Begrenzung der Datensätze - Vorsortierung - Ereignis-Daten - End-Datum' ein.' an")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_Report_SearchFilter_LimitRecords_Presort_Event_Enddatum As String

    ''' <summary>
    ''' Entry for presorting by event title; being Overridable, a derived class can return a fixed
    ''' text without touching the other two entries.
    ''' </summary>
    <System.ComponentModel.Category("ComboBoxItem")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Report - Suchauswahl - Begrenzung der Datensätze - Vorsortierung - Ereignis-Daten - Titel' ein.' an")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_Report_SearchFilter_LimitRecords_Presort_Event_Titel As String

#End Region

#End Region
#End Region

#Region "Interface"
#Region "Interface - Magento"
    ''' <summary>
    ''' Headline caption for the shop interface screen, the first of the captions grouped under
    ''' Interface_Magento.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Headline As Text

    ''' <summary>
    ''' Caption for the info label on the same screen, kept separate from the headline so each can
    ''' be translated alone.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Info As Text

    ''' <summary>
    ''' Label caption for the export selection; its description places it above the two export
    ''' display captions that follow, category export and article export.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Auswahl-Export' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Export As Text

    ''' <summary>
    ''' Display caption for the category export, one of the two export entries introduced by the
    ''' label before it.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Anzeige Kategorie-Export' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Category As Text

    ''' <summary>
    ''' Display caption for the article export, paired with the category export caption above.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Anzeige Artikel-Export' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Article As Text

    ''' <summary>
    ''' Label caption for the import selection, which heads the customer import and order import
    ''' display captions after it.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Auswahl-Import' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Import As Text

    ''' <summary>
    ''' Display caption for the customer import.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Anzeige Kunden-Import' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Customer As Text

    ''' <summary>
    ''' Despite its name, the description says this caption shows the orders import, the second
    ''' entry under the import selection.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Schnittstellen - Magento-Shop - Anzeige Bestellungen-Import' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_Magento_Document As Text

    ''' <summary>
    ''' Checkbox caption; the description says it controls whether statistic values are passed along
    ''' during the import.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Schnittstelle - Import - Statistik-Werte mit übergeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Interface_Magento_WithStatistic As Text

    ''' <summary>
    ''' The radio-button captions from here on come in All and Marked pairs per record type:
    ''' customers, distributors, agents and articles, each pair choosing between every record and
    ''' only the marked ones.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Kunden-Auswahl - Alle Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectCustomer_All As Text

    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Kunden-Auswahl - Markierte Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectCustomer_Marked As Text

    ''' <summary>
    ''' Distributor pair of the selection captions, matching the customer pair above in shape.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Lieferanten-Auswahl - Alle Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectDistributor_All As Text

    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Lieferanten-Auswahl - Markierte Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectDistributor_Marked As Text

    ''' <summary>
    ''' Agent pair of the selection captions, again an All and a Marked option.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Vertreter-Auswahl - Alle Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectAgent_All As Text

    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Vertreter-Auswahl - Markierte Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectAgent_Marked As Text

    ''' <summary>
    ''' Caption for the user selection option covering all employees, per its description.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Benutzer-Auswahl - Alle Mitarbeiter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectUser_All As Text

    ''' <summary>
    ''' Article selection starts here; besides All and Marked it has a third option, so the article
    ''' group has three captions rather than two.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Artikel-Auswahl - Alle Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectArticle_All As Text

    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Artikel-Auswahl - Markierte Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectArticle_Marked As Text

    ''' <summary>
    ''' Third article option: its description limits the export to articles of distributors that
    ''' were already transferred, which ties this choice to the distributor selection captions
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Interface_Magento")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Schnittstellen - Magento-Shop - Artikel-Auswahl - Nur Artikel von übertragenen Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_Magento_SelectArticle_SelectedDistributor As Text

#Region "... Import"
    ''' <summary>
    ''' Column headers for the import list view start here; all fourteen in this region are plain
    ''' String values, one per column, and this one names the document ID column.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Beleg-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DocumentIdKey As String

    ''' <summary>
    ''' Header for the document number, shown beside the document ID column above.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DocumentNumber As String

    ''' <summary>
    ''' Agent columns come as a pair: this header names the agent ID and the next one the agent
    ''' itself, so renaming one does not rename the other.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Vertreter-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_AgentIdKey As String

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Agent As String

    ''' <summary>
    ''' Same ID-and-name pairing for the distributor columns as for the agent columns above.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Lieferant-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DistributorIdKey As String

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Distributor As String

    ''' <summary>
    ''' The customer has three headers: a main ID here, a customer ID next, and then the customer
    ''' itself, so main ID and customer ID are separate columns with separate captions.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Kunde Haupt-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Customer_MainIdKey As String

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Kunde-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_CustomerIdKey As String

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Kunde' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Customer As String

    ''' <summary>
    ''' Header for the column flagging a new customer in the imported records.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Neukunde' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_NewCustomer As String

    ''' <summary>
    ''' Document date header; the delivery date in the next property gets its own column, so the two
    ''' dates stay distinguishable in the list.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Beleg-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DocumentDate As String

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Liefer-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DeliveryDate As String

    ''' <summary>
    ''' Payment practice columns end the list, again as an ID header here followed by a name header
    ''' in the last property.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Zahlungsart-ID' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_PaymentPracticeIdKey As String

    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Zahlungsart' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_PaymentPractice As String
#End Region

#End Region
#End Region

End Class
