' Stores the headline texts that the search-option list views use as column captions, one String
' per column, grouped into blocks for suppliers, customers, owners, registers, tax, payment and
' delivery, reminders, events and articles. Every property with a body is a plain pass-through:
' the getter returns its matching _Private field, and the setter writes the incoming value into
' that field with no trimming, validation or change notification. The Category attribute files
' every entry under ListViewHeadline in a PropertyGrid, and the German Description becomes its
' help text there. No property reads another, so they can be set and read in any order.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.IO

Imports CSDruckKonfiguration
Imports CSDB
Imports CSDBDll
Imports CSDruck
Imports CSStringTools
Imports CSScriptIface
Imports CSLanguageKanBan

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Layout (ListView / Components)SearchOption - Distributor - OtherInfo 1"
    ''' <summary>
    ''' Headline for the supplier 'other info 1' column. The German description asks the user to
    ''' enter the list-view heading for 'search option - supplier - other info 1'. Like its
    ''' neighbours it is Overridable, so a derived options class can replace both accessors, and
    ''' callers holding a LanguageOptions reference then get the override.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Sonstige Info 1' an.")>
    Overridable Property ListViewHeadlineSearchDistributorOtherInfo1_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorOtherInfo1_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value unchanged, so Nothing or an empty string is kept as it is. Because
            ' String is immutable, the caller cannot alter the stored caption after handing it
            ' over.
            ListViewHeadlineSearchDistributorOtherInfo1_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - OtherInfo 2"
    ''' <summary>
    ''' Second of the three supplier 'other info' headlines. Each of the three has its own field, so
    ''' setting one leaves the other two untouched.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Sonstige Info 2' an.")>
    Overridable Property ListViewHeadlineSearchDistributorOtherInfo2_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorOtherInfo2_1Normal_Private
        End Get
        Set(value As String)
            ' Nothing is notified of the change, so a reader only sees the new caption the next
            ' time it calls the getter.
            ListViewHeadlineSearchDistributorOtherInfo2_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - OtherInfo 3"
    ''' <summary>
    ''' Third supplier 'other info' headline, described in German as the heading for 'search option
    ''' - supplier - other info 3'.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Sonstige Info 3' an.")>
    Overridable Property ListViewHeadlineSearchDistributorOtherInfo3_1Normal As String
        Get
            ' Returns the stored reference directly. No default text is substituted when the field
            ' is Nothing or empty, so a caller that needs a fallback caption must supply it
            ' itself.
            Return ListViewHeadlineSearchDistributorOtherInfo3_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorOtherInfo3_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - LockInfo"
    ''' <summary>
    ''' Headline for the supplier lock-info column ('Lieferant-Sperr-Info'). It is separate from the
    ''' supplier lock headline further down, which has its own property and field.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Sperr-Info' an.")>
    Overridable Property ListViewHeadlineSearchDistributorLockInfo_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorLockInfo_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorLockInfo_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - Costcentre"
    ''' <summary>
    ''' Headline for the supplier cost-centre column ('Kostenstelle'). The description is only help
    ''' text and does not affect how the value is stored or read.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Kostenstelle' an.")>
    Overridable Property ListViewHeadlineSearchDistributorCostCentre_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorCostCentre_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorCostCentre_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Currency"
    ''' <summary>
    ''' Headline for the currency column ('Währung'). It belongs to neither the customer block nor
    ''' the supplier block, yet a PropertyGrid shows it in the same ListViewHeadline group as all
    ''' the others.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Währung' an.")>
    Overridable Property ListViewHeadlineSearchCurrency_1Normal As String
        Get
            Return ListViewHeadlineSearchCurrency_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCurrency_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Customer - Type"
    ''' <summary>
    ''' First of five customer headlines: type, trade, group, tour and lock. The supplier block
    ''' later repeats the same five as separate properties, so a customer caption and its supplier
    ''' counterpart can differ.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Type' an.")>
    Overridable Property ListViewHeadlineSearchCustomerType_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerType_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Customer - Trade"
    ''' <summary>
    ''' Customer trade headline ('Kunden-Branche'). By default a PropertyGrid lists properties
    ''' alphabetically within a category, so moving this declaration within the file does not change
    ''' where it appears there.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Branche' an.")>
    Overridable Property ListViewHeadlineSearchCustomerTrade_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerTrade_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerTrade_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Customer - Group"
    ''' <summary>
    ''' Customer group headline. A PropertyGrid groups by the exact category text, so the category
    ''' must read 'ListViewHeadline' character for character; a differently spelled category would
    ''' open a separate group.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Gruppe' an.")>
    Overridable Property ListViewHeadlineSearchCustomerGroup_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerGroup_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerGroup_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Customer - Tour"
    ''' <summary>
    ''' Customer tour headline. Its supplier counterpart is
    ''' ListViewHeadlineSearchDistributorTour_1Normal.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Tour' an.")>
    Overridable Property ListViewHeadlineSearchCustomerTour_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerTour_1Normal_Private
        End Get
        Set(value As String)
            ' Assignment replaces the previous caption outright; there is no history, and no check
            ' that the text differs from the current one.
            ListViewHeadlineSearchCustomerTour_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Customer - Lock"
    ''' <summary>
    ''' Customer lock headline ('Kunden-Sperre').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Sperre' an.")>
    Overridable Property ListViewHeadlineSearchCustomerLock_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerLock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerLock_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - Type"
    ''' <summary>
    ''' Supplier type headline, the supplier counterpart of
    ''' ListViewHeadlineSearchCustomerType_1Normal.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Type' an.")>
    Overridable Property ListViewHeadlineSearchDistributorType_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorType_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - Trade"
    ''' <summary>
    ''' Supplier trade headline ('Lieferant-Branche').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Branche' an.")>
    Overridable Property ListViewHeadlineSearchDistributorTrade_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorTrade_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorTrade_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - Group"
    ''' <summary>
    ''' Supplier group headline ('Lieferant-Gruppe').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Gruppe' an.")>
    Overridable Property ListViewHeadlineSearchDistributorGroup_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorGroup_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorGroup_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - Touren"
    ''' <summary>
    ''' Supplier tour headline. The region label says Touren while the property name and description
    ''' use the singular; code binds only to the property name.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Tour' an.")>
    Overridable Property ListViewHeadlineSearchDistributorTour_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorTour_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorTour_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor - Lock"
    ''' <summary>
    ''' Supplier lock headline ('Lieferant-Sperre'). It is independent of the supplier lock-info
    ''' headline above, so the two columns can carry different captions.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Sperre' an.")>
    Overridable Property ListViewHeadlineSearchDistributorLock_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorLock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorLock_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Owner - 1"
    ''' <summary>
    ''' Headline for the first owner or managing-director column ('Inhaber / GF 1'). An independent
    ''' property follows for the second one.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Inhaber / GF 1' an.")>
    Overridable Property ListViewHeadlineSearchOwner1_1Normal As String
        Get
            Return ListViewHeadlineSearchOwner1_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchOwner1_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Owner - 2"
    ''' <summary>
    ''' Headline for the second owner or managing-director column ('Inhaber / GF 2'). It has its own
    ''' field, separate from the first.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Inhaber / GF 2' an.")>
    Overridable Property ListViewHeadlineSearchOwner2_1Normal As String
        Get
            Return ListViewHeadlineSearchOwner2_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchOwner2_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - RegisterJustice"
    ''' <summary>
    ''' Headline for the register-court column ('Register-Gericht'). The property name renders this
    ''' as RegisterJustice.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Register-Gericht' an.")>
    Overridable Property ListViewHeadlineSearchRegisterJustice_1Normal As String
        Get
            Return ListViewHeadlineSearchRegisterJustice_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchRegisterJustice_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - RegisterNumber"
    ''' <summary>
    ''' Register-number headline ('Register-Nummer'), stored separately from the register-court
    ''' headline above.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Register-Nummer' an.")>
    Overridable Property ListViewHeadlineSearchRegisterNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchRegisterNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchRegisterNumber_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Tax"
    ''' <summary>
    ''' Headline for the VAT identification number column ('U.St.Id.Nr.'). The region is labelled
    ''' Tax while the property is named SalesTaxIdentificationNumber.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - U.St.Id.Nr.' an.")>
    Overridable Property ListViewHeadlineSearchSalesTaxIdentificationNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchSalesTaxIdentificationNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchSalesTaxIdentificationNumber_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - TaxNumber"
    ''' <summary>
    ''' Headline for the tax-number column ('Steuer-Nummer'). It is a separate caption from the VAT
    ''' identification number headline above.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Steuer-Nummer' an.")>
    Overridable Property ListViewHeadlineSearchTaxNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchTaxNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchTaxNumber_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - GLN"
    ''' <summary>
    ''' GLN headline. The description uses the same abbreviation as the property name.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - GLN' an.")>
    Overridable Property ListViewHeadlineSearchGLN_1Normal As String
        Get
            Return ListViewHeadlineSearchGLN_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchGLN_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - PaymentPractice"
    ''' <summary>
    ''' Headline for the payment-type column ('Zahlungs-Art'), named PaymentPractice in code.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Zahlungs-Art' an.")>
    Overridable Property ListViewHeadlineSearchPaymentPractice_1Normal As String
        Get
            Return ListViewHeadlineSearchPaymentPractice_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchPaymentPractice_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Delivery"
    ''' <summary>
    ''' Headline for the delivery-type column ('Liefer-Art'). The region is labelled Delivery and
    ''' the property DeliveryCondition; the value itself lives in
    ''' ListViewHeadlineSearchDeliveryCondition_1Normal_Private.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Liefer-Art' an.")>
    Overridable Property ListViewHeadlineSearchDeliveryCondition_1Normal As String
        Get
            Return ListViewHeadlineSearchDeliveryCondition_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDeliveryCondition_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Forwarderess Dispatch"
    ''' <summary>
    ''' Headline for the dispatch-type column ('Versand-Art'). The region label differs from the
    ''' property name, which is ListViewHeadlineSearchDispatch_1Normal.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Versand-Art' an.")>
    Overridable Property ListViewHeadlineSearchDispatch_1Normal As String
        Get
            Return ListViewHeadlineSearchDispatch_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDispatch_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - DistributorStandard"
    ''' <summary>
    ''' Headline for the standard-supplier column. The three Standard properties (supplier, agent,
    ''' association) are independent of the plain supplier, agent and association headlines further
    ''' down.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Standard' an.")>
    Overridable Property ListViewHeadlineSearchDistributorStandard_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorStandard_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorStandard_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - AgentStandard"
    ''' <summary>
    ''' Standard-agent headline ('Vertreter-Standard'), the second of the three Standard captions.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Vertreter-Standard' an.")>
    Overridable Property ListViewHeadlineSearchAgentStandard_1Normal As String
        Get
            Return ListViewHeadlineSearchAgentStandard_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAgentStandard_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - AssociationStandard"
    ''' <summary>
    ''' Standard-association headline ('Verband-Standard'), the last of the three Standard captions.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Verband-Standard' an.")>
    Overridable Property ListViewHeadlineSearchAssociationStandard_1Normal As String
        Get
            Return ListViewHeadlineSearchAssociationStandard_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAssociationStandard_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - ReminderAdministrator"
    ''' <summary>
    ''' First of the reminder ('Wiedervorlage') headlines: the clerk in charge of a reminder.
    ''' lsv_clm_SearchEvent_ReminderAdministrator below has its own storage, so setting one of them
    ''' does not change the other.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Sachbearbeiter für Wiedervorlage' an.")>
    Overridable Property ListViewHeadlineSearchReminderAdministrator_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderAdministrator_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderAdministrator_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - ReminderDone"
    ''' <summary>
    ''' Headline for the reminder-done column ('Wiedervorlage erledigt').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Wiedervorlage erledigt' an.")>
    Overridable Property ListViewHeadlineSearchReminderDone_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderDone_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderDone_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Reminder Identifier"
    ''' <summary>
    ''' Headline for the origin of a reminder ('Ursprung der Wiedervorlage'). The next three
    ''' properties cover that origin's date, kind and title, each with its own field.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ursprung der Wiedervorlage' an.")>
    Overridable Property ListViewHeadlineSearchReminderIdentifier_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderIdentifier_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderIdentifier_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Reminder Identifier Date"
    ''' <summary>
    ''' Headline for the origin date of a reminder ('Ursprungsdatum'). Although the column is about
    ''' a date, the caption is held as a String like all the others.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ursprungsdatum der Wiedervorlage' an.")>
    Overridable Property ListViewHeadlineSearchReminderIdentifierDate_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderIdentifierDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderIdentifierDate_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Reminder Identifier Character"
    ''' <summary>
    ''' Headline for the origin kind of a reminder ('Ursprungsart'), named Character in code.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ursprungsart der Wiedervorlage' an.")>
    Overridable Property ListViewHeadlineSearchReminderIdentifierCharacter_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderIdentifierCharacter_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderIdentifierCharacter_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Reminder Identifier Title"
    ''' <summary>
    ''' Headline for the origin title of a reminder ('Ursprungstitel').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ursprungstitel der Wiedervorlage' an.")>
    Overridable Property ListViewHeadlineSearchReminderIdentifierTitle_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderIdentifierTitle_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderIdentifierTitle_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Reminder IdKey"
    ''' <summary>
    ''' Headline for the reminder ID column ('ID der Wiedervorlage').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - ID der Wiedervorlage' an.")>
    Overridable Property ListViewHeadlineSearchReminderIdKey_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderIdKey_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderIdKey_1Normal_Private = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' General supplier headline ('Suchoption - Lieferant'). It sits outside any #Region block,
    ''' which affects only editor folding, not the class.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant' an.")>
    Overridable Property ListViewHeadlineSearchDistributor_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributor_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributor_1Normal_Private = value
        End Set
    End Property

#Region "Layout (ListView / Components)SearchOption - Agent"
    ''' <summary>
    ''' Agent headline ('Vertreter'), independent of the standard-agent and agent-block captions.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Vertreter' an.")>
    Overridable Property ListViewHeadlineSearchAgent_1Normal As String
        Get
            Return ListViewHeadlineSearchAgent_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAgent_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Association"
    ''' <summary>
    ''' Association headline ('Verband'), independent of the standard-association caption.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Verband' an.")>
    Overridable Property ListViewHeadlineSearchAssociation_1Normal As String
        Get
            Return ListViewHeadlineSearchAssociation_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAssociation_1Normal_Private = value
        End Set
    End Property

#End Region


#Region "Layout (ListView / Components)SearchOption - Producer"
    ''' <summary>
    ''' Producer headline ('Hersteller').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Hersteller' an.")>
    Overridable Property ListViewHeadlineSearchProducer_1Normal As String
        Get
            Return ListViewHeadlineSearchProducer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchProducer_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Selektion"
    ''' <summary>
    ''' Selection headline ('Selektion').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Selektion' an.")>
    Overridable Property ListViewHeadlineSearchSelection_1Normal As String
        Get
            Return ListViewHeadlineSearchSelection_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchSelection_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventAddress"
    ''' <summary>
    ''' Event-address headline, the first of the event ('Ereignis') captions that follow.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ereignis-Adresse' an.")>
    Overridable Property ListViewHeadlineSearchEventAddress_1Normal As String
        Get
            Return ListViewHeadlineSearchEventAddress_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventAddress_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventStart"
    ''' <summary>
    ''' Event-start headline. ListViewHeadlineSearchEventStartDateTime_1Normal further down has an
    ''' almost identical description but is a separate property with its own field, so both must be
    ''' set if both columns should show the same text.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ereignis-Start' an.")>
    Overridable Property ListViewHeadlineSearchEventStart_1Normal As String
        Get
            Return ListViewHeadlineSearchEventStart_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventStart_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventEnd"
    ''' <summary>
    ''' Event-end headline, paired in the same way with
    ''' ListViewHeadlineSearchEventEndDateTime_1Normal; changing one does not change the other.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ereignis-Ende' an.")>
    Overridable Property ListViewHeadlineSearchEventEnd_1Normal As String
        Get
            Return ListViewHeadlineSearchEventEnd_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventEnd_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventCosts"
    ''' <summary>
    ''' Headline for the effort column ('Aufwand'), although the property name says Costs.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Aufwand' an.")>
    Overridable Property ListViewHeadlineSearchEventCosts_1Normal As String
        Get
            Return ListViewHeadlineSearchEventCosts_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventCosts_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventReminder"
    ''' <summary>
    ''' Event reminder headline ('Wiedervorlage').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Wiedervorlage' an.")>
    Overridable Property ListViewHeadlineSearchEventReminder_1Normal As String
        Get
            Return ListViewHeadlineSearchEventReminder_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventReminder_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchEvent_ReminderUser"
    ''' <summary>
    ''' Auto-implemented, unlike the others: it has no named _Private field, and its value is
    ''' Nothing until assigned. The description names the column for 'search - search option -
    ''' reminder - clerk'. It is the only property in this file that carries a
    ''' DesignerSerializationVisibility attribute.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Suchoption - Wiedervorlage - Bearbeiter' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_SearchEvent_ReminderAdministrator As String

#End Region

#Region "Layout (ListView / Components)SearchOption - EventTitle"
    ''' <summary>
    ''' Event title headline ('Ereignis-Titel (Betreff)'), where the bracketed word means subject.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ereignis-Titel (Betreff)' an.")>
    Overridable Property ListViewHeadlineSearchEventTitle_1Normal As String
        Get
            Return ListViewHeadlineSearchEventTitle_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventTitle_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventStartDateTime"
    ''' <summary>
    ''' Date-and-time start headline. See the note on ListViewHeadlineSearchEventStart_1Normal about
    ''' the two separate start captions.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ereignis - Start' an.")>
    Overridable Property ListViewHeadlineSearchEventStartDateTime_1Normal As String
        Get
            Return ListViewHeadlineSearchEventStartDateTime_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventStartDateTime_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventEndDateTime"
    ''' <summary>
    ''' Date-and-time end headline, the counterpart of ListViewHeadlineSearchEventEnd_1Normal; each
    ''' keeps its own text.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ereignis - Ende' an.")>
    Overridable Property ListViewHeadlineSearchEventEndDateTime_1Normal As String
        Get
            Return ListViewHeadlineSearchEventEndDateTime_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventEndDateTime_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - DistributorBlock"
    ''' <summary>
    ''' Headline for the supplier block of an event search ('Lieferant-Block'). The property name
    ''' carries an Event prefix that the region label lacks.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Block' an.")>
    Overridable Property ListViewHeadlineSearchEventDistributorBlock_1Normal As String
        Get
            Return ListViewHeadlineSearchEventDistributorBlock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventDistributorBlock_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - ProjectBlock"
    ''' <summary>
    ''' Project-block headline ('Projekt-Block'), one of the event block captions.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Projekt-Block' an.")>
    Overridable Property ListViewHeadlineSearchEventProjectBlock_1Normal As String
        Get
            Return ListViewHeadlineSearchEventProjectBlock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventProjectBlock_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - ContactPersonBlock"
    ''' <summary>
    ''' Contact-person block headline ('Ansprechpartner-Block').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ansprechpartner-Block' an.")>
    Overridable Property ListViewHeadlineSearchEventContactPersonBlock_1Normal As String
        Get
            Return ListViewHeadlineSearchEventContactPersonBlock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventContactPersonBlock_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - ObjectBlock"
    ''' <summary>
    ''' Object-block headline ('Objekt-Block').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Objekt-Block' an.")>
    Overridable Property ListViewHeadlineSearchEventObjectBlock_1Normal As String
        Get
            Return ListViewHeadlineSearchEventObjectBlock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventObjectBlock_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - EventAgentBlock"
    ''' <summary>
    ''' Agent-block headline ('Vertreter-Block'). It is separate from the plain agent and
    ''' standard-agent headlines.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Vertreter-Block' an.")>
    Overridable Property ListViewHeadlineSearchEventAgentBlock_1Normal As String
        Get
            Return ListViewHeadlineSearchEventAgentBlock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventAgentBlock_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Variable"
    ''' <summary>
    ''' Headline for the variables column ('Variablen').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Variablen' an.")>
    Overridable Property ListViewHeadlineSearchVariable_1Normal As String
        Get
            Return ListViewHeadlineSearchVariable_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchVariable_1Normal_Private = value
        End Set
    End Property

#End Region


#Region "Layout (ListView / Components)SearchOption - Article - Description 1"
    ''' <summary>
    ''' First of five article description headlines ('Artikel-Bezeichnung 1' to '5'). Each number
    ''' has its own property and field, so there is no indexed access to them.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Bezeichnung 1' an.")>
    Overridable Property ListViewHeadlineSearchArticleDescription1_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleDescription1_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleDescription1_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Article - Description 2"
    ''' <summary>
    ''' Article description 2 headline. Its value stays independent of descriptions 1, 3, 4 and 5.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Bezeichnung 2' an.")>
    Overridable Property ListViewHeadlineSearchArticleDescription2_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleDescription2_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleDescription2_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Article - Description 3"
    ''' <summary>
    ''' Article description 3 headline.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Bezeichnung 3' an.")>
    Overridable Property ListViewHeadlineSearchArticleDescription3_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleDescription3_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleDescription3_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Article - Description 4"
    ''' <summary>
    ''' Article description 4 headline.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Bezeichnung 4' an.")>
    Overridable Property ListViewHeadlineSearchArticleDescription4_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleDescription4_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleDescription4_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Article - Description 5"
    ''' <summary>
    ''' Article description 5 headline, the last of the numbered description captions.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Bezeichnung 5' an.")>
    Overridable Property ListViewHeadlineSearchArticleDescription5_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleDescription5_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleDescription5_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Article - Number"
    ''' <summary>
    ''' Article-number headline, distinct from the supplier's article-number headline that follows.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Nummer' an.")>
    Overridable Property ListViewHeadlineSearchArticleNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleNumber_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Distributor-Article - Number"
    ''' <summary>
    ''' Headline for the supplier's own article number ('Lieferant-Artikel-Nummer').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Artikel-Nummer' an.")>
    Overridable Property ListViewHeadlineSearchDistributorArticleNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorArticleNumber_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Article - Code"
    ''' <summary>
    ''' Article-code headline ('Artikel-Code').
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Code' an.")>
    Overridable Property ListViewHeadlineSearchArticleCode_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleCode_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Layout (ListView / Components)SearchOption - Article - EAN"
    ''' <summary>
    ''' Article EAN headline. As with every property here, the getter returns exactly what the
    ''' setter last stored.
    ''' </summary>
    <Category("ListViewHeadline"), Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-EAN' an.")>
    Overridable Property ListViewHeadlineSearchArticleEAN_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleEAN_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleEAN_1Normal_Private = value
        End Set
    End Property

#End Region

End Class
