Partial Public Class LanguageOptions

#Region "E-KanBan"

#Region "ComboBoxItem - Information"
    ''' <summary>
    ''' Every property in this file is a plain field-backed value with no validation, conversion or
    ''' change notification. A field that is never assigned stays Nothing, so a caller that shows it
    ''' directly gets Nothing rather than an empty caption. Nothing or an empty string passed to a
    ''' setter is stored as it is.
    ''' </summary>
    Private _ComboBoxItemReportLabelContactPerson_1Normal As String
    ''' <summary>
    ''' In a PropertyGrid the Category attribute puts this property under the "ComboBoxItem" group,
    ''' and the Description text appears in the grid's help pane. Changing the category string moves
    ''' the entry to another group but leaves the stored value alone. Values written by the designer
    ''' refer to the property by name, so renaming the property leaves those values without a
    ''' target.
    ''' </summary>
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Ansprechpartner-Etiketten' an.")>
    Public Overridable Property ComboBoxItemReportLabelContactPerson_1Normal As String
        Get
            ' The property is Overridable, so a derived class may replace this getter. Callers
            ' then read whatever the override returns, and this backing field may be bypassed.
            Return Me._ComboBoxItemReportLabelContactPerson_1Normal
        End Get
        Set(ByVal value As String)
            ' The setter only stores the value. A control already showing the old caption keeps it
            ' until it reads the property again.
            Me._ComboBoxItemReportLabelContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Each backing field belongs to the instance, so every LanguageOptions object keeps its own
    ''' captions, and setting a text on one object leaves any other object's copy unchanged.
    ''' </summary>
    Private _ComboBoxItemReportLabelDocumentSerialNumber_1Normal As String
    ''' <summary>
    ''' PropertyGrid reads these Category and Description attributes by reflection, and they are
    ''' compile-time constants. Changing the group or the help text therefore takes a rebuild, and
    ''' nothing stored in the field can alter them.
    ''' </summary>
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Beleg-Etiketten (Seriennummern)' an.")>
    Public Overridable Property ComboBoxItemReportLabelDocumentSerialNumber_1Normal As String
        Get
            ' This getter reads the field through Me, and the FolderBrowser properties further
            ' down leave Me out. Both forms reach the same instance field, so the difference has
            ' no effect on the result.
            Return Me._ComboBoxItemReportLabelDocumentSerialNumber_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportLabelDocumentSerialNumber_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The serial-number, product and plain document label entries share the 'Beleg-Etiketten' area
    ''' in their Descriptions but have separate fields. Setting one of these captions leaves the
    ''' other two as they were.
    ''' </summary>
    Private _ComboBoxItemReportLabelDocumentProduct_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Beleg-Etiketten (Produktetikett)' an.")>
    Public Overridable Property ComboBoxItemReportLabelDocumentProduct_1Normal As String
        Get
            ' There is no fallback to the general document label caption. If this field was never
            ' set, the getter returns Nothing even when ComboBoxItemReportLabelDocument_1Normal
            ' holds a value.
            Return Me._ComboBoxItemReportLabelDocumentProduct_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportLabelDocumentProduct_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This is the general document label entry. The serial-number and product variants above are
    ''' separate properties, not derived from this one.
    ''' </summary>
    Private _ComboBoxItemReportLabelDocument_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Etiketten - Beleg-Etiketten' an.")>
    Public Overridable Property ComboBoxItemReportLabelDocument_1Normal As String
        Get
            Return Me._ComboBoxItemReportLabelDocument_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportLabelDocument_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' From here on the Descriptions switch from the 'Etiketten' area to 'Listenarten'. All entries
    ''' still use the single "ComboBoxItem" category, so the grid shows label and list captions
    ''' together in one group.
    ''' </summary>
    Private _ComboBoxItemReportActionEvent_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Ereignis-Listen' an.")>
    Public Overridable Property ComboBoxItemReportActionEvent_1Normal As String
        Get
            Return Me._ComboBoxItemReportActionEvent_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportActionEvent_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The reminder list caption has its own field, separate from the event list caption above. The
    ''' two can differ even though both names begin with ComboBoxItemReportAction.
    ''' </summary>
    Private _ComboBoxItemReportActionReminder_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Wiedervorlage-Listen' an.")>
    Public Overridable Property ComboBoxItemReportActionReminder_1Normal As String
        Get
            Return Me._ComboBoxItemReportActionReminder_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportActionReminder_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the data medium exchange list type named in the Description. Only the
    ''' caption text is stored here, and no export format or data is kept.
    ''' </summary>
    Private _ComboBoxItemReportActionDataMediumExchange_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Datenträgeraustausch-Listen' an.")>
    Public Overridable Property ComboBoxItemReportActionDataMediumExchange_1Normal As String
        Get
            Return Me._ComboBoxItemReportActionDataMediumExchange_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportActionDataMediumExchange_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This entry ('Beleg-Listen') and ComboBoxItemReportDocument_1Normal ('Belege') are separate
    ''' properties. A caller that confuses them shows the list caption where the document caption
    ''' belongs, and no compile-time check catches it.
    ''' </summary>
    Private _ComboBoxItemReportDocumentReport_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Beleg-Listen' an.")>
    Public Overridable Property ComboBoxItemReportDocumentReport_1Normal As String
        Get
            Return Me._ComboBoxItemReportDocumentReport_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportDocumentReport_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This is the order-document counterpart of ComboBoxItemReportDocumentReport_1Normal. Only the
    ''' word Booking in the name tells the two apart, so a lookup by name must match it exactly.
    ''' </summary>
    Private _ComboBoxItemReportDocumentBookingReport_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Bestellbeleg-Listen' an.")>
    Public Overridable Property ComboBoxItemReportDocumentBookingReport_1Normal As String
        Get
            Return Me._ComboBoxItemReportDocumentBookingReport_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportDocumentBookingReport_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The caption for incoming payment lists is stored as given. No amount, currency or date
    ''' formatting is part of this value.
    ''' </summary>
    Private _ComboBoxItemReportDocumentIncomingPaymentsReport_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Zahlungseingangs-Listen' an.")>
    Public Overridable Property ComboBoxItemReportDocumentIncomingPaymentsReport_1Normal As String
        Get
            Return Me._ComboBoxItemReportDocumentIncomingPaymentsReport_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportDocumentIncomingPaymentsReport_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The account movement entry lacks the Document segment that most neighbouring names have, so
    ''' a search for ComboBoxItemReportDocument will not find it.
    ''' </summary>
    Private _ComboBoxItemReportAccountMovementReport_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Kontobewegung' an.")>
    Public Overridable Property ComboBoxItemReportAccountMovementReport_1Normal As String
        Get
            Return Me._ComboBoxItemReportAccountMovementReport_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportAccountMovementReport_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The position list caption is kept apart from the document list caption. The grid shows them
    ''' as separate entries even though their Descriptions differ only in the word 'Belegposition'.
    ''' </summary>
    Private _ComboBoxItemReportDocumentPositionReport_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Belegposition-Listen' an.")>
    Public Overridable Property ComboBoxItemReportDocumentPositionReport_1Normal As String
        Get
            Return Me._ComboBoxItemReportDocumentPositionReport_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportDocumentPositionReport_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This attribute line is indented differently from its neighbours. Indentation inside a line
    ''' continuation has no effect on the attribute or its value.
    ''' </summary>
    Private _ComboBoxItemReportDocumentPositionBookingReport_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Bestellbelegposition-Listen' an.")>
    Public Overridable Property ComboBoxItemReportDocumentPositionBookingReport_1Normal As String
        Get
            Return Me._ComboBoxItemReportDocumentPositionBookingReport_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportDocumentPositionBookingReport_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This is the plain document entry. In the grid's name sort it lands close to
    ''' ComboBoxItemReportDocumentReport_1Normal, so the Description text is what tells them apart
    ''' in the help pane.
    ''' </summary>
    Private _ComboBoxItemReportDocument_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
   System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Belege' an.")>
    Public Overridable Property ComboBoxItemReportDocument_1Normal As String
        Get
            Return Me._ComboBoxItemReportDocument_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportDocument_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The receipt caption and the cash closing caption below are two separate fields. Changing one
    ''' leaves the other unchanged.
    ''' </summary>
    Private _ComboBoxItemReportCashRegister_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
   System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Kassenbon' an.")>
    Public Overridable Property ComboBoxItemReportCashRegister_1Normal As String
        Get
            Return Me._ComboBoxItemReportCashRegister_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportCashRegister_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The name differs from ComboBoxItemReportCashRegister_1Normal only by the Report suffix. A
    ''' reflection lookup by name must use the full exact string to get the closing caption rather
    ''' than the receipt caption.
    ''' </summary>
    Private _ComboBoxItemReportCashRegisterReport_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
   System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Kassenabschlag' an.")>
    Public Overridable Property ComboBoxItemReportCashRegisterReport_1Normal As String
        Get
            Return Me._ComboBoxItemReportCashRegisterReport_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportCashRegisterReport_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This entry is for order documents themselves, as opposed to
    ''' ComboBoxItemReportDocumentBookingReport_1Normal, which names the list of them.
    ''' </summary>
    Private _ComboBoxItemReportDocumentBooking_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Listenarten - Bestellbelege' an.")>
    Public Overridable Property ComboBoxItemReportDocumentBooking_1Normal As String
        Get
            Return Me._ComboBoxItemReportDocumentBooking_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemReportDocumentBooking_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The 'Dokumentarten' entries start here. Address, contact person and event documents each
    ''' have their own caption, and the newsletter entries in between form a separate 'Newsletter'
    ''' area in their Descriptions.
    ''' </summary>
    Private _ComboBoxItemTextProcessingAddress_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Dokumentarten - Adress-Dokumente' an.")>
    Public Overridable Property ComboBoxItemTextProcessingAddress_1Normal As String
        Get
            Return Me._ComboBoxItemTextProcessingAddress_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemTextProcessingAddress_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This entry is the document counterpart of the contact person label entry at the top of the
    ''' region. The two fields are independent, so each language needs both set.
    ''' </summary>
    Private _ComboBoxItemTextProcessingContactPerson_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Dokumentarten - Ansprechpartner-Dokumente' an.")>
    Public Overridable Property ComboBoxItemTextProcessingContactPerson_1Normal As String
        Get
            Return Me._ComboBoxItemTextProcessingContactPerson_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemTextProcessingContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The newsletter captions sit between the two TextProcessing groups in declaration order. The
    ''' grid orders entries by name, so declaration order does not decide where they appear.
    ''' </summary>
    Private _ComboBoxItemNewsletterAddress_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Newsletter - Adress-Newsletter' an.")>
    Public Overridable Property ComboBoxItemNewsletterAddress_1Normal As String
        Get
            Return Me._ComboBoxItemNewsletterAddress_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemNewsletterAddress_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The name differs from ComboBoxItemNewsletterAddress_1Normal only in its last segment before
    ''' the suffix, and both share the ComboBoxItem category.
    ''' </summary>
    Private _ComboBoxItemNewsletterContactPerson_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Newsletter - Ansprechpartner-Newsletter' an.")>
    Public Overridable Property ComboBoxItemNewsletterContactPerson_1Normal As String
        Get
            Return Me._ComboBoxItemNewsletterContactPerson_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemNewsletterContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The Description limits this entry to event documents described as visit reports. The stored
    ''' text is free, so nothing enforces that wording.
    ''' </summary>
    Private _ComboBoxItemTextProcessingEvent_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Dokumentarten - Ereignis-Dokumente (Besuchsberichte)' an.")>
    Public Overridable Property ComboBoxItemTextProcessingEvent_1Normal As String
        Get
            Return Me._ComboBoxItemTextProcessingEvent_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItemTextProcessingEvent_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This name has an underscore after ComboBoxItem, unlike the entries above. With no
    ''' DisplayName attribute, the grid shows the name exactly as written, underscore included.
    ''' </summary>
    Private _ComboBoxItem_MarkingMain_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Markierung - Stammsatz-Adressen' an.")>
    Public Overridable Property ComboBoxItem_MarkingMain_1Normal As String
        Get
            Return Me._ComboBoxItem_MarkingMain_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MarkingMain_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The article marking caption is separate from the main-record address marking caption, and
    ''' each must be supplied on its own.
    ''' </summary>
    Private _ComboBoxItem_MarkingArticle_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Markierung - Stammsatz-Artikel' an.")>
    Public Overridable Property ComboBoxItem_MarkingArticle_1Normal As String
        Get
            Return Me._ComboBoxItem_MarkingArticle_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MarkingArticle_1Normal = value
        End Set
    End Property

#Region "Report - Maximal Recordcount"
    ''' <summary>
    ''' The numbers in these names exist only in the names. Each property holds caption text alone,
    ''' and no record limit is stored or applied in this class. Any caller using these captions must
    ''' keep the wording in line with the limit it actually applies, for example the Top50 caption
    ''' next to a query that takes 50 rows.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_All_1Normal As String
    ''' <summary>
    ''' This caption stands for the choice with no record limit. It is one of nine record-count
    ''' entries in this region, each an independent string.
    ''' </summary>
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Alle Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_All_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_All_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_All_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The Top1 Description speaks of the first record only, in the singular, unlike the plural
    ''' wording of the larger counts. A translation should keep that difference.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top1_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Erster Datensatz' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top1_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top1_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top1_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The grid sorts by name within a category, so this Top10 entry is listed after Top1 and
    ''' before Top100. The order follows text, not numeric value.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top10_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Ersten 10 Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top10_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top10_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top10_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Under the same text sort, Top50 comes after Top250 and before Top500, because '5' sorts
    ''' after '2' at the first digit.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top50_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Ersten 50 Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top50_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top50_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top50_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The Top100 caption has no link to the Top10 caption. Each number has its own field, even
    ''' where the wording differs only in the digits.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top100_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
   System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Ersten 100 Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top100_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top100_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top100_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to Nothing or an empty string still leaves the entry in the grid. Whether a
    ''' combo box then hides the item depends on the caller.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top150_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Ersten 150 Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top150_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top150_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top150_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The Top200 entry follows the same plain storage pattern: the setter does not compare the new
    ''' text with the old one or raise any notification.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top200_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Ersten 200 Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top200_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top200_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top200_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' There is no blank line between this field and the property above it, but the declaration
    ''' still belongs to the same class and region and behaves like the others.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top250_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
    System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Ersten 250 Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top250_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top250_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top250_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Top500 is the largest count named in this region. A caller offering a larger limit would
    ''' need a new property and a matching field added alongside these.
    ''' </summary>
    Private _ComboBoxItem_MaxRecordCount_Top500_1Normal As String
    <System.ComponentModel.Category("ComboBoxItem"),
   System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Combo-Box Daten im Bereich 'Reports - Maximale Anzahl der Datensätze - Ersten 500 Datensätze' an.")>
    Public Overridable Property ComboBoxItem_MaxRecordCount_Top500_1Normal As String
        Get
            Return Me._ComboBoxItem_MaxRecordCount_Top500_1Normal
        End Get
        Set(ByVal value As String)
            Me._ComboBoxItem_MaxRecordCount_Top500_1Normal = value
        End Set
    End Property

#End Region

#End Region

#Region "FolderBrowser"
    ''' <summary>
    ''' The grid group comes from the Category string "FolderBrowser", not from the #Region name.
    ''' The _3ToolTipNormal property below holds the tooltip text for the same headline label that
    ''' this property captions, as its Description states.
    ''' </summary>
    Private _LabelHeadlineFolderBrowser_1Normal As String
    ''' <summary>
    ''' The FolderBrowser group shows fifteen entries in the grid: the headline caption, its
    ''' tooltip, six InfoMessage texts and seven Message texts, all plain strings.
    ''' </summary>
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Pfad-Auswahl' an.")>
    Public Overridable Property LabelHeadlineFolderBrowser_1Normal As String
        Get
            Return _LabelHeadlineFolderBrowser_1Normal
        End Get
        Set(value As String)
            _LabelHeadlineFolderBrowser_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The _3ToolTipNormal suffix marks tooltip text, and the _1Normal suffix on the property above
    ''' marks the visible caption. Callers must pair the two by name, since nothing here links them.
    ''' </summary>
    Private _LabelHeadlineFolderBrowser_3ToolTipNormal As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Pfad-Auswahl' an.")>
    Public Overridable Property LabelHeadlineFolderBrowser_3ToolTipNormal As String
        Get
            Return _LabelHeadlineFolderBrowser_3ToolTipNormal
        End Get
        Set(value As String)
            _LabelHeadlineFolderBrowser_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' From here on the properties hold message texts, not captions. According to the Descriptions,
    ''' the InfoMessage texts come before a value shown after them, such as the path, description,
    ''' format or disk space. A translation should therefore read as a lead-in to that value and not
    ''' as a full sentence.
    ''' </summary>
    Private _InfoMessagePath As String
    ''' <summary>
    ''' The InfoMessage names have no numbered suffix. Code that finds entries by the _1Normal
    ''' pattern will not match them.
    ''' </summary>
    <System.ComponentModel.Category("FolderBrowser"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für nachfolgenden 'Pfad' ein.")>
    Public Overridable Property InfoMessagePath As String
        Get
            Return _InfoMessagePath
        End Get
        Set(value As String)
            _InfoMessagePath = value
        End Set
    End Property
    ''' <summary>
    ''' The description lead-in is separate from the path lead-in, and each may be translated on its
    ''' own.
    ''' </summary>
    Private _InfoMessageDescription As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für nachfolgende 'Bezeichnung' ein.")>
    Public Overridable Property InfoMessageDescription As String
        Get
            Return _InfoMessageDescription
        End Get
        Set(value As String)
            _InfoMessageDescription = value
        End Set
    End Property
    ''' <summary>
    ''' Only the lead-in text for a format is stored. The format value that follows it is supplied
    ''' elsewhere and is not checked here.
    ''' </summary>
    Private _InfoMessageFormat As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für nachfolgendes 'Format' ein.")>
    Public Overridable Property InfoMessageFormat As String
        Get
            Return _InfoMessageFormat
        End Get
        Set(value As String)
            _InfoMessageFormat = value
        End Set
    End Property
    ''' <summary>
    ''' The total disk space lead-in and the free disk space lead-in below are separate fields. One
    ''' cannot be derived from the other.
    ''' </summary>
    Private _InfoMessageDiskSpace As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für nachfolgenden 'Speicherplatz' ein.")>
    Public Overridable Property InfoMessageDiskSpace As String
        Get
            Return _InfoMessageDiskSpace
        End Get
        Set(value As String)
            _InfoMessageDiskSpace = value
        End Set
    End Property
    ''' <summary>
    ''' As with the other lead-ins, no units or number formatting are held here; the caller supplies
    ''' the figure that follows this text.
    ''' </summary>
    Private _InfoMessageFreeDiskSpace As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für nachfolgenden 'Freien Speicherplatz' ein.")>
    Public Overridable Property InfoMessageFreeDiskSpace As String
        Get
            Return _InfoMessageFreeDiskSpace
        End Get
        Set(value As String)
            _InfoMessageFreeDiskSpace = value
        End Set
    End Property
    ''' <summary>
    ''' This entry holds only the text for a drive that is not ready. No drive check happens in this
    ''' class.
    ''' </summary>
    Private _InfoMessageUnready As String
    ''' <summary>
    ''' The InfoMessageUnready wording is chosen by the caller when a drive is not ready; this
    ''' property only returns what was stored.
    ''' </summary>
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Laufwerk nicht Bereit' ein.")>
    Public Overridable Property InfoMessageUnready As String
        Get
            Return _InfoMessageUnready
        End Get
        Set(value As String)
            _InfoMessageUnready = value
        End Set
    End Property
    ''' <summary>
    ''' The Message properties below hold message wording only. This class does not decide when they
    ''' are shown or whether the folder action succeeded.
    ''' </summary>
    Private _MessageNewFolderError As String
    ''' <summary>
    ''' PropertyGrid edits plain String properties in a single-line text box, and no Editor
    ''' attribute is applied here. A message that needs line breaks cannot be typed directly in the
    ''' grid.
    ''' </summary>
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ordner konnte nicht angelegt werden' ein.")>
    Public Overridable Property MessageNewFolderError As String
        Get
            Return _MessageNewFolderError
        End Get
        Set(value As String)
            _MessageNewFolderError = value
        End Set
    End Property
    ''' <summary>
    ''' The folder-already-exists text is a separate entry from the creation error above. A caller
    ''' can show either one, depending on which case it detected.
    ''' </summary>
    Private _MessageFolderExist As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ordner existiert bereits' ein.")>
    Public Overridable Property MessageFolderExist As String
        Get
            Return _MessageFolderExist
        End Get
        Set(value As String)
            _MessageFolderExist = value
        End Set
    End Property
    ''' <summary>
    ''' This holds the text for a missing folder name. This property does not check whether a name
    ''' is empty.
    ''' </summary>
    Private _MessageNoFolderName As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'kein Ordnername' ein.")>
    Public Overridable Property MessageNoFolderName As String
        Get
            Return _MessageNoFolderName
        End Get
        Set(value As String)
            _MessageNoFolderName = value
        End Set
    End Property
    ''' <summary>
    ''' The rename failure text is independent of the creation and deletion texts, so each language
    ''' must fill all three.
    ''' </summary>
    Private _MessageChangeFolderError As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Umbenennung des Ordners nicht möglich' ein.")>
    Public Overridable Property MessageChangeFolderError As String
        Get
            Return _MessageChangeFolderError
        End Get
        Set(value As String)
            _MessageChangeFolderError = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike its neighbours, this Description names the deletion itself rather than a failure.
    ''' Whether the text reads as a question or a notice is left to the translation and the caller.
    ''' </summary>
    Private _MessageDeleteFolder As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Löschung des Ordners' ein.")>
    Public Overridable Property MessageDeleteFolder As String
        Get
            Return _MessageDeleteFolder
        End Get
        Set(value As String)
            _MessageDeleteFolder = value
        End Set
    End Property
    ''' <summary>
    ''' The Description text here ends with a full stop inside the quotes. That affects only the
    ''' help pane display, not the stored message.
    ''' </summary>
    Private _MessageDeleteFolderError As String
    <System.ComponentModel.Category("FolderBrowser"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Fehler beim Löschen des Ordners.' ein.")>
    Public Overridable Property MessageDeleteFolderError As String
        Get
            Return _MessageDeleteFolderError
        End Get
        Set(value As String)
            _MessageDeleteFolderError = value
        End Set
    End Property
    ''' <summary>
    ''' The name speaks of a wrong file, but the Description names the file format. The stored text
    ''' should follow the Description wording shown to whoever fills it in.
    ''' </summary>
    Private _MessageWrongFile As String
    <System.ComponentModel.Category("FolderBrowser"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datei-Format.' ein.")>
    Public Overridable Property MessageWrongFile As String
        Get
            Return _MessageWrongFile
        End Get
        Set(value As String)
            _MessageWrongFile = value
        End Set
    End Property

#End Region

#Region "Dialog Datei Speichern"
    ''' <summary>
    ''' The Category string "Dialog_FileSave" differs from the #Region title. The grid groups by the
    ''' attribute string, so renaming the region changes nothing visible in the grid.
    ''' </summary>
    Private _LabelHeadlineDialog_FileSave_1Normal As String
    ''' <summary>
    ''' The save dialog headline and its tooltip form the whole Dialog_FileSave group, two entries
    ''' in all.
    ''' </summary>
    <System.ComponentModel.Category("Dialog_FileSave"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Datei speichern' an.")>
    Public Overridable Property LabelHeadlineDialog_FileSave_1Normal As String
        Get
            Return _LabelHeadlineDialog_FileSave_1Normal
        End Get
        Set(value As String)
            _LabelHeadlineDialog_FileSave_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip follows the same _3ToolTipNormal naming as the FolderBrowser tooltip. The
    ''' pairing with its caption exists only by name.
    ''' </summary>
    Private _LabelHeadlineDialog_FileSave_3ToolTipNormal As String
    <System.ComponentModel.Category("Dialog_FileSave"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Datei speichern' an.")>
    Public Overridable Property LabelHeadlineDialog_FileSave_3ToolTipNormal As String
        Get
            Return _LabelHeadlineDialog_FileSave_3ToolTipNormal
        End Get
        Set(value As String)
            _LabelHeadlineDialog_FileSave_3ToolTipNormal = value
        End Set
    End Property
#End Region

#Region "Dialog Datei Laden"
    ''' <summary>
    ''' Same rule as the file save dialog: "Dialog_FileLoad" is the grid group, and the #Region
    ''' title has no effect on grouping.
    ''' </summary>
    Private _LabelHeadlineDialog_FileLoad_1Normal As String
    ''' <summary>
    ''' The load dialog entries mirror the save dialog entries name for name, with FileLoad in place
    ''' of FileSave. The two groups are separate fields and may differ.
    ''' </summary>
    <System.ComponentModel.Category("Dialog_FileLoad"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Datei laden' an.")>
    Public Overridable Property LabelHeadlineDialog_FileLoad_1Normal As String
        Get
            Return _LabelHeadlineDialog_FileLoad_1Normal
        End Get
        Set(value As String)
            _LabelHeadlineDialog_FileLoad_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' This is the tooltip for the load dialog headline and holds its text alone, apart from the
    ''' caption above.
    ''' </summary>
    Private _LabelHeadlineDialog_FileLoad_3ToolTipNormal As String
    <System.ComponentModel.Category("Dialog_FileLoad"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Datei laden' an.")>
    Public Overridable Property LabelHeadlineDialog_FileLoad_3ToolTipNormal As String
        Get
            Return _LabelHeadlineDialog_FileLoad_3ToolTipNormal
        End Get
        Set(value As String)
            _LabelHeadlineDialog_FileLoad_3ToolTipNormal = value
        End Set
    End Property
#End Region

#Region "Schriftauswahl"
    ''' <summary>
    ''' Unlike the String properties above, the font dialog entries are typed Text.
    ''' DesignerSerializationVisibility.Content makes the Windows Forms designer serializer write
    ''' out the members of the Text object instead of assigning the property as a whole. Designer
    ''' code then sets members through the getter, so the getter must return an existing instance
    ''' before that code runs, and this field starts as Nothing.
    ''' </summary>
    Private _LabelHeadlineFontDialog As Text
    ''' <summary>
    ''' Besides Category and Description, this attribute list adds a third attribute,
    ''' DesignerSerializationVisibility. All five FontDialog entries carry it, and no property
    ''' elsewhere in this class does.
    ''' </summary>
    <System.ComponentModel.Category("FontDialog"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schriftauswahl' an."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelHeadlineFontDialog As Text
        Get
            ' The getter returns the stored Text as it is, with no default created on first read.
            ' Code that reads members of the result must handle Nothing when no value has been
            ' assigned.
            Return _LabelHeadlineFontDialog
        End Get
        Set(value As Text)
            ' Assigning replaces the whole Text value, and Nothing is accepted and stored.
            ' Changing this property's type to String would break callers that read members of
            ' Text and would also break the designer's member-by-member serialization.
            _LabelHeadlineFontDialog = value
        End Set
    End Property


    ''' <summary>
    ''' The same Content serialization rule and the same Nothing-until-assigned precondition apply
    ''' as for LabelHeadlineFontDialog.
    ''' </summary>
    Private _LabelFontDialog_CaptionFont As Text
    ''' <summary>
    ''' The caption for the font name label sits under the FontDialog category together with the
    ''' headline, so the grid groups them although their types differ from the String entries above.
    ''' </summary>
    <System.ComponentModel.Category("FontDialog"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Schriftart' an."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelFontDialog_CaptionFont As Text
        Get
            ' This getter returns the stored Text reference as it is, the same as the other
            ' FontDialog getters.
            Return _LabelFontDialog_CaptionFont
        End Get
        Set(value As Text)
            _LabelFontDialog_CaptionFont = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the caption for the size label only. Font sizes are neither stored nor limited here.
    ''' </summary>
    Private _LabelFontDialog_CaptionSize As Text
    ''' <summary>
    ''' The Descriptions of these four label entries differ only in the quoted label name, so the
    ''' property name is what tells them apart in code.
    ''' </summary>
    <System.ComponentModel.Category("FontDialog"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Größe' an."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelFontDialog_CaptionSize As Text
        Get
            Return _LabelFontDialog_CaptionSize
        End Get
        Set(value As Text)
            _LabelFontDialog_CaptionSize = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the caption for the style label only. Which styles the dialog offers is not decided
    ''' here.
    ''' </summary>
    Private _LabelFontDialog_CaptionStyle As Text
    ''' <summary>
    ''' The style caption follows the same Text typing and Content attribute as its siblings. Giving
    ''' it a different type would break the uniform handling of this group.
    ''' </summary>
    <System.ComponentModel.Category("FontDialog"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Stil' an."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelFontDialog_CaptionStyle As Text
        Get
            Return _LabelFontDialog_CaptionStyle
        End Get
        Set(value As Text)
            _LabelFontDialog_CaptionStyle = value
        End Set
    End Property


    ''' <summary>
    ''' Holds the caption for the preview label, not the sample text shown in the preview.
    ''' </summary>
    Private _LabelFontDialog_CaptionPreview As Text
    ''' <summary>
    ''' The preview caption is the last of the five FontDialog entries. Its field starts as Nothing
    ''' like the rest.
    ''' </summary>
    <System.ComponentModel.Category("FontDialog"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Vorschau' an."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property LabelFontDialog_CaptionPreview As Text
        Get
            Return _LabelFontDialog_CaptionPreview
        End Get
        Set(value As Text)
            ' Assigning stores the given Text directly. No copy is made here, and no check is run
            ' on the value.
            _LabelFontDialog_CaptionPreview = value
        End Set
    End Property

#End Region

#End Region

End Class
