' Holds the editable texts for the main bank-connection area, the per-entity "top show" display
' headers, the top-show edit-mode prompts, the variable tool box header and the document position
' labels, as one part of the partial LanguageOptions class. Most entries are Overridable String
' properties whose getter and setter only read and write a matching field with the _Private
' suffix. The class therefore acts as a plain store of text, with no validation, trimming,
' fallback or change notification. The Category and Description attributes from
' System.ComponentModel are what a PropertyGrid or designer reads to group each entry and show its
' German help text to whoever edits the translation. No property here has an Implements clause, so
' none of them is by itself bound to an iLanguage_KanBan member.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main - BankConnection"

    ''' <summary>
    ''' Category places this entry in the "Main BankConnection" group of a property grid. The
    ''' Description string is only help text and never affects the stored value. In this part, only
    ''' this header tooltip and the delete prompt below use this exact category.
    ''' </summary>
    <Category("Main BankConnection"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte MainBankverbindungen' an.")>
    Public Overridable Property LabelHeadlineMainBankConnectionRegister_3ToolTipNormal As String
        Get
            ' Returns the backing field unchanged. If nothing was assigned and the field has no
            ' initializer, a String field is Nothing, so callers that copy it into a control
            ' should expect Nothing as well as an empty string.
            Return LabelHeadlineMainBankConnectionRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the value exactly as given. Nothing, empty strings and text duplicated from
            ' another entry are all accepted, and no event is raised, so anything that already
            ' read the old text keeps it until it reads the property again.
            LabelHeadlineMainBankConnectionRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same category string as the header tooltip above, which keeps both in one grid
    ''' group. Changing the spelling of either string, even by one space or underscore, would put
    ''' them in separate groups.
    ''' </summary>
    <Category("Main BankConnection"),
    Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen einer Bankverbindung ein.")>
    Public Overridable Property MessageBoxDataSetMainBankConnectionDelete As String
        Get
            ' The getter and setter both go through
            ' MessageBoxDataSetMainBankConnectionDelete_Private. An override in a derived class
            ' replaces both accessors, and if it never calls MyBase, this field is no longer read
            ' or written through the property.
            Return MessageBoxDataSetMainBankConnectionDelete_Private
        End Get
        Set(value As String)
            MessageBoxDataSetMainBankConnectionDelete_Private = value
        End Set
    End Property

#End Region

#Region "Main - CustomerTopShow"

    ''' <summary>
    ''' Every top-show region from here through DocumentCommercialAgencyIncomingPayments has the
    ''' same shape. Each has a _1Normal caption and a _3ToolTipNormal tooltip for one display
    ''' header, and each pair gets its own category so the grid shows one group per display.
    ''' </summary>
    <Category("Main CustomerTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Kunden' an.")>
    Public Overridable Property LabelHeadlineCustomerTopShow_1Normal As String
        Get
            ' The caption is returned as stored, with no default text substituted, so an empty
            ' translation comes back empty.
            Return LabelHeadlineCustomerTopShow_1Normal_Private
        End Get
        Set(value As String)
            ' Writing here changes only the caption field. The tooltip for the same header lives
            ' in its own _Private field, so the caption and tooltip can be translated
            ' independently.
            LabelHeadlineCustomerTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Shares the "Main CustomerTopShow" category with the caption above and with three of the four
    ''' edit-mode prompts further down, so all of them are listed together in one grid group.
    ''' </summary>
    <Category("Main CustomerTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Kunden' an.")>
    Public Overridable Property LabelHeadlineCustomerTopShow_3ToolTipNormal As String
        Get
            ' Same pass-through getter as the caption, with no fallback to the caption text when
            ' the tooltip is empty.
            Return LabelHeadlineCustomerTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineCustomerTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - DistributorTopShow"

    ''' <summary>
    ''' The distributor display pair has its own "Main DistributorTopShow" category. Its Description
    ''' differs from the customer pair only in the display name quoted at the end.
    ''' </summary>
    <Category("Main DistributorTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Lieferant' an.")>
    Public Overridable Property LabelHeadlineDistributorTopShow_1Normal As String
        Get
            ' Reads LabelHeadlineDistributorTopShow_1Normal_Private as stored. Because the
            ' property is Overridable, a derived class can return a different caption without
            ' touching this field.
            Return LabelHeadlineDistributorTopShow_1Normal_Private
        End Get
        Set(value As String)
            ' Plain assignment with no check against the tooltip or against other displays, so two
            ' displays may carry the same caption.
            LabelHeadlineDistributorTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the distributor caption, in the same category so both appear side by side
    ''' in the grid.
    ''' </summary>
    <Category("Main DistributorTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Lieferant' an.")>
    Public Overridable Property LabelHeadlineDistributorTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineDistributorTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineDistributorTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - AgentTopShow"

    ''' <summary>
    ''' The agent display pair follows the same caption-plus-tooltip layout, grouped under "Main
    ''' AgentTopShow".
    ''' </summary>
    <Category("Main AgentTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Vertreter' an.")>
    Public Overridable Property LabelHeadlineAgentTopShow_1Normal As String
        Get
            Return LabelHeadlineAgentTopShow_1Normal_Private
        End Get
        Set(value As String)
            ' The setter stores the reference it receives. Strings are immutable, so later changes
            ' to the caller's variable cannot alter what this property returns.
            LabelHeadlineAgentTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip text for the agent display header. Like every tooltip in this part, it is
    ''' independent of its caption, and an unset tooltip is not derived from the caption.
    ''' </summary>
    <Category("Main AgentTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Vertreter' an.")>
    Public Overridable Property LabelHeadlineAgentTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineAgentTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineAgentTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - AssociationTopShow"

    ''' <summary>
    ''' The association display pair, grouped under "Main AssociationTopShow". Only the quoted
    ''' display name in the Description changes from the pairs above.
    ''' </summary>
    <Category("Main AssociationTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Verband' an.")>
    Public Overridable Property LabelHeadlineAssociationTopShow_1Normal As String
        Get
            Return LabelHeadlineAssociationTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineAssociationTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Same category as the association caption, so a translator sees caption and tooltip together.
    ''' </summary>
    <Category("Main AssociationTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Verband' an.")>
    Public Overridable Property LabelHeadlineAssociationTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineAssociationTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineAssociationTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - ProducerTopShow"

    ''' <summary>
    ''' The producer display pair, grouped under "Main ProducerTopShow".
    ''' </summary>
    <Category("Main ProducerTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Hersteller' an.")>
    Public Overridable Property LabelHeadlineProducerTopShow_1Normal As String
        Get
            Return LabelHeadlineProducerTopShow_1Normal_Private
        End Get
        Set(value As String)
            ' No trimming or length limit is applied, so leading or trailing spaces in the
            ' translation are returned to callers unchanged.
            LabelHeadlineProducerTopShow_1Normal_Private = value
        End Set
    End Property

    <Category("Main ProducerTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Hersteller' an.")>
    Public Overridable Property LabelHeadlineProducerTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineProducerTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineProducerTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - ObjectTopShow"

    ''' <summary>
    ''' The object display pair, grouped under "Main ObjectTopShow".
    ''' </summary>
    <Category("Main ObjectTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Objekt' an.")>
    Public Overridable Property LabelHeadlineObjectTopShow_1Normal As String
        Get
            Return LabelHeadlineObjectTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineObjectTopShow_1Normal_Private = value
        End Set
    End Property

    <Category("Main ObjectTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Objekt' an.")>
    Public Overridable Property LabelHeadlineObjectTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineObjectTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineObjectTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - UserTopShow"

    ''' <summary>
    ''' The user display pair, grouped under "Main UserTopShow". Its Description names the display
    ''' for staff members.
    ''' </summary>
    <Category("Main UserTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Mitarbeiter' an.")>
    Public Overridable Property LabelHeadlineUserTopShow_1Normal As String
        Get
            Return LabelHeadlineUserTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineUserTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the user display caption, stored in
    ''' LabelHeadlineUserTopShow_3ToolTipNormal_Private.
    ''' </summary>
    <Category("Main UserTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Mitarbeiter' an.")>
    Public Overridable Property LabelHeadlineUserTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineUserTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineUserTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - LicenceTopShow"

    ''' <summary>
    ''' The licence display pair, grouped under "Main LicenceTopShow". The attribute indentation
    ''' differs from the earlier pairs, which has no effect on compilation or on the grid.
    ''' </summary>
    <Category("Main LicenceTopShow"),
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Lizenznehmer' an.")>
    Public Overridable Property LabelHeadlineLicenceTopShow_1Normal As String
        Get
            Return LabelHeadlineLicenceTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineLicenceTopShow_1Normal_Private = value
        End Set
    End Property

    <Category("Main LicenceTopShow"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Lizenznehmer' an.")>
    Public Overridable Property LabelHeadlineLicenceTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineLicenceTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineLicenceTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - ArticleTopShow"

    ''' <summary>
    ''' The article display pair, grouped under "Main ArticleTopShow".
    ''' </summary>
    <Category("Main ArticleTopShow"),
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Artikel' an.")>
    Public Overridable Property LabelHeadlineArticleTopShow_1Normal As String
        Get
            Return LabelHeadlineArticleTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineArticleTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Article display tooltip. Like the other tooltips, it is returned and stored without any
    ''' formatting.
    ''' </summary>
    <Category("Main ArticleTopShow"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Artikel' an.")>
    Public Overridable Property LabelHeadlineArticleTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineArticleTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineArticleTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - DocumentBilling"

    ''' <summary>
    ''' The region name and the category differ ("Main - DocumentBilling" against "Main
    ''' DocumentBillingTopShow"). Regions only fold code in the editor, while the category string
    ''' alone decides the grid group.
    ''' </summary>
    <Category("Main DocumentBillingTopShow"),
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura-Belege' an.")>
    Public Overridable Property LabelHeadlineDocumentBillingTopShow_1Normal As String
        Get
            Return LabelHeadlineDocumentBillingTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentBillingTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the billing-document display header, in the same DocumentBillingTopShow category
    ''' as its caption.
    ''' </summary>
    <Category("Main DocumentBillingTopShow"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura-Belege' an.")>
    Public Overridable Property LabelHeadlineDocumentBillingTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineDocumentBillingTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentBillingTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - DocumentBooking"

    ''' <summary>
    ''' The booking-document display pair. Its category "Main DocumentBookingTopShow" separates it
    ''' from the billing pair above, even though both Descriptions name billing documents.
    ''' </summary>
    <Category("Main DocumentBookingTopShow"),
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura Bestell-Belege' an.")>
    Public Overridable Property LabelHeadlineDocumentBookingTopShow_1Normal As String
        Get
            Return LabelHeadlineDocumentBookingTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentBookingTopShow_1Normal_Private = value
        End Set
    End Property

    <Category("Main DocumentBookingTopShow"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura Bestell-Belege' an.")>
    Public Overridable Property LabelHeadlineDocumentBookingTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineDocumentBookingTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentBookingTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - DocumentInwardGoodsMovement"

    ''' <summary>
    ''' The inward goods movement display pair, under its own category. The slash in the quoted
    ''' display name is only part of the help text.
    ''' </summary>
    <Category("Main DocumentInwardGoodsMovementTopShow"),
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura Warenzugänge / Bestellinformation' an.")>
    Public Overridable Property LabelHeadlineDocumentInwardGoodsMovementTopShow_1Normal As String
        Get
            Return LabelHeadlineDocumentInwardGoodsMovementTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentInwardGoodsMovementTopShow_1Normal_Private = value
        End Set
    End Property

    <Category("Main DocumentInwardGoodsMovementTopShow"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura Warenzugänge / Bestellinformation' an.")>
    Public Overridable Property LabelHeadlineDocumentInwardGoodsMovementTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineDocumentInwardGoodsMovementTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentInwardGoodsMovementTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - DocumentCommercialAgency"

    ''' <summary>
    ''' The commercial agency document display pair, grouped under "Main
    ''' DocumentCommercialAgencyTopShow".
    ''' </summary>
    <Category("Main DocumentCommercialAgencyTopShow"),
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Handelsvertreter-Belege' an.")>
    Public Overridable Property LabelHeadlineDocumentCommercialAgencyTopShow_1Normal As String
        Get
            Return LabelHeadlineDocumentCommercialAgencyTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentCommercialAgencyTopShow_1Normal_Private = value
        End Set
    End Property

    <Category("Main DocumentCommercialAgencyTopShow"),
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Handelsvertreter-Belege' an.")>
    Public Overridable Property LabelHeadlineDocumentCommercialAgencyTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineDocumentCommercialAgencyTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentCommercialAgencyTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - DocumentBillingIncomingPayments"

    ''' <summary>
    ''' The billing incoming payments display pair. Its category ends in TopShow like the other
    ''' display pairs, which keeps it apart from the plain DocumentBillingTopShow group.
    ''' </summary>
    <Category("Main DocumentBillingIncomingPaymentsTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura-Zahlungseingänge' an.")>
    Public Overridable Property LabelHeadlineDocumentBillingIncomingPaymentsTopShow_1Normal As String
        Get
            Return LabelHeadlineDocumentBillingIncomingPaymentsTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentBillingIncomingPaymentsTopShow_1Normal_Private = value
        End Set
    End Property

    <Category("Main DocumentBillingIncomingPaymentsTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Faktura-Zahlungseingänge' an.")>
    Public Overridable Property LabelHeadlineDocumentBillingIncomingPaymentsTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineDocumentBillingIncomingPaymentsTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentBillingIncomingPaymentsTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - DocumentCommercialAgencyIncomingPayments"

    ''' <summary>
    ''' The commercial agency incoming payments display pair. The Description text is help for the
    ''' editor only, and its wording does not reach the stored caption.
    ''' </summary>
    <Category("Main DocumentCommercialAgencyIncomingPaymentsTopShow"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Handelsvertreter-Zahlungseingänge (Agentur-Provieion)' an.")>
    Public Overridable Property LabelHeadlineDocumentCommercialAgencyIncomingPaymentsTopShow_1Normal As String
        Get
            Return LabelHeadlineDocumentCommercialAgencyIncomingPaymentsTopShow_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentCommercialAgencyIncomingPaymentsTopShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the agency incoming payments caption, backed by its own _Private field.
    ''' </summary>
    <Category("Main DocumentCommercialAgencyIncomingPaymentsTopShow"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Anzeigedisplay Handelsvertreter-Zahlungseingänge (Agentur-Provieion)' an.")>
    Public Overridable Property LabelHeadlineDocumentCommercialAgencyIncomingPaymentsTopShow_3ToolTipNormal As String
        Get
            Return LabelHeadlineDocumentCommercialAgencyIncomingPaymentsTopShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineDocumentCommercialAgencyIncomingPaymentsTopShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main - TopShow_Messages"

    ''' <summary>
    ''' The first three edit-mode prompts use the "Main CustomerTopShow" category, so they are
    ''' listed with the customer display header rather than in a separate messages group. This one
    ''' holds the question asked before saving changes to the display.
    ''' </summary>
    <Category("Main CustomerTopShow"),
        Description("Hier geben Sie die Abfrage einer Message-Box für das Speichern von Änderungen im Bereich der Anzeige ein.")>
    Public Overridable Property MessageBoxTopShowEditModeEnd As String
        Get
            Return MessageBoxTopShowEditModeEnd_Private
        End Get
        Set(value As String)
            MessageBoxTopShowEditModeEnd_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Prompt text for removing every placeholder from the current display. The property only
    ''' stores the question, and nothing here asks it or acts on the answer.
    ''' </summary>
    <Category("Main CustomerTopShow"),
        Description("Hier geben Sie die Abfrage einer Message-Box für das Entfernen aller Platzhalter der aktuellen Anzeige ein.")>
    Public Overridable Property MessageBoxTopShowEditModeDeleteVariable As String
        Get
            Return MessageBoxTopShowEditModeDeleteVariable_Private
        End Get
        Set(value As String)
            MessageBoxTopShowEditModeDeleteVariable_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Prompt text for restoring the standard display, in the same grid group as the two prompts
    ''' above.
    ''' </summary>
    <Category("Main CustomerTopShow"),
        Description("Hier geben Sie die Abfrage einer Message-Box für das Wiederherstellen der Standard-Anzeige ein.")>
    Public Overridable Property MessageBoxTopShowEditModeRestoreCurrent As String
        Get
            Return MessageBoxTopShowEditModeRestoreCurrent_Private
        End Get
        Set(value As String)
            MessageBoxTopShowEditModeRestoreCurrent_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the three prompts above, this one is filed under "Messages", so the grid lists it in
    ''' a different group from its siblings.
    ''' </summary>
    <Category("Messages"),
    Description("Hier geben Sie die Nachricht einer Message-Box für die Info des Edit-Modus im Top-Show Bereich ein.")>
    Public Overridable Property MessageBoxTopShowEditModeCancel As String
        Get
            ' Returns the info text for the edit mode as stored. An unset field yields Nothing,
            ' the same as the other String properties backed by a _Private field.
            Return MessageBoxTopShowEditModeCancel_Private
        End Get
        Set(value As String)
            MessageBoxTopShowEditModeCancel_Private = value
        End Set
    End Property

#End Region

#Region "Messages"

    ''' <summary>
    ''' Auto-implemented property: the language supplies a hidden backing field that starts as
    ''' Nothing, so there is no _Private field to reach directly. The category
    ''' "Main_BankConnection", with an underscore, forms a different grid group from "Main
    ''' BankConnection" used at the top. Joining text with &amp; and vbNewLine still gives a
    ''' constant, which attribute arguments require, and it produces a two-line Description.
    ''' </summary>
    <Category("Main_BankConnection"),
     Description("Hier geben Sie die Frage für 'Haupt - Bankverbindung - Änderung relevanter Daten' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_BankConnection_DataChanged As String

    ''' <summary>
    ''' The Description tells the translator about the #return# and #ds# tokens. This property
    ''' stores them verbatim, and nothing in this part replaces them.
    ''' </summary>
    <Category("Main_BankConnection"),
     Description("Hier geben Sie die Frage für 'Haupt - Bankverbindung - Widerruf SEPA-Mandat - Änderung der Belege' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Belege"),
     ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_BankConnection_Document_SEPA_Revocation As String

    ''' <summary>
    ''' Same token hint as the document revocation text. DesignerSerializationVisibility.Content
    ''' makes designer serialization treat the value as contents to write out rather than as a
    ''' reference.
    ''' </summary>
    <Category("Main_BankConnection"),
     Description("Hier geben Sie die Frage für 'Haupt - Bankverbindung - Widerruf SEPA-Mandat - Änderung der Verträge' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Belege"),
     ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_BankConnection_Agreement_SEPA_Revocation As String

    ''' <summary>
    ''' Last of the four bank-connection questions, with the same token hint and serialization
    ''' setting as the two before it.
    ''' </summary>
    <Category("Main_BankConnection"),
     Description("Hier geben Sie die Frage für 'Haupt - Bankverbindung - Widerruf SEPA-Mandat widerrufen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Belege"),
     ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_BankConnection_SEPA_RevocationWithdraw As String

#End Region

#Region "Main - TopShowToolBox"

    ''' <summary>
    ''' Caption for the header of the variable selection tool box, grouped under "Main
    ''' CustomerTopShowToolBox", separate from the customer display group.
    ''' </summary>
    <Category("Main CustomerTopShowToolBox"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Variablen-Auswahl' an.")>
    Public Overridable Property LabelHeadlineCustomerTopShowToolBox_1Normal As String
        Get
            Return LabelHeadlineCustomerTopShowToolBox_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineCustomerTopShowToolBox_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the tool box header caption, with the same pass-through getter and
    ''' setter.
    ''' </summary>
    <Category("Main CustomerTopShowToolBox"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Variablen-Auswahl' an.")>
    Public Overridable Property LabelHeadlineCustomerTopShowToolBox_3ToolTipNormal As String
        Get
            Return LabelHeadlineCustomerTopShowToolBox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineCustomerTopShowToolBox_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Main Document"

    ''' <summary>
    ''' Each document position field from here on gets a _1Normal caption and, for most fields, a
    ''' _3ToolTipNormal tooltip, all grouped under "Main Document". The Description names the field
    ''' the label stands for.
    ''' </summary>
    <Category("Main Document"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Artikel' an.")>
    Public Overridable Property LabelMainDocumentPositionArticle_1Normal As String
        Get
            Return LabelMainDocumentPositionArticle_1Normal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the article position label. It is held apart from the caption so the two can
    ''' differ.
    ''' </summary>
    <Category("Main Document"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Artikel' an.")>
    Public Overridable Property LabelMainDocumentPositionArticle_3ToolTipNormal As String
        Get
            Return LabelMainDocumentPositionArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionArticle_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the quantity position field, matching the "Menge" wording in the Description.
    ''' </summary>
    <Category("Main Document"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Menge' an.")>
    Public Overridable Property LabelMainDocumentPositionLot_1Normal As String
        Get
            Return LabelMainDocumentPositionLot_1Normal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionLot_1Normal_Private = value
        End Set
    End Property

    <Category("Main Document"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Menge' an.")>
    Public Overridable Property LabelMainDocumentPositionLot_3ToolTipNormal As String
        Get
            Return LabelMainDocumentPositionLot_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionLot_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the price position label. Like every caption here, it is returned exactly as
    ''' stored.
    ''' </summary>
    <Category("Main Document"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Preis' an.")>
    Public Overridable Property LabelMainDocumentPositionPrice_1Normal As String
        Get
            Return LabelMainDocumentPositionPrice_1Normal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionPrice_1Normal_Private = value
        End Set
    End Property

    <Category("Main Document"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Preis' an.")>
    Public Overridable Property LabelMainDocumentPositionPrice_3ToolTipNormal As String
        Get
            Return LabelMainDocumentPositionPrice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionPrice_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the agency commission position label, followed by its tooltip.
    ''' </summary>
    <Category("Main Document"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Agentur-Provision' an.")>
    Public Overridable Property LabelMainDocumentPositionAgencyProvision_1Normal As String
        Get
            Return LabelMainDocumentPositionAgencyProvision_1Normal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionAgencyProvision_1Normal_Private = value
        End Set
    End Property

    <Category("Main Document"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Agentur-Provision' an.")>
    Public Overridable Property LabelMainDocumentPositionAgencyProvision_3ToolTipNormal As String
        Get
            Return LabelMainDocumentPositionAgencyProvision_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionAgencyProvision_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the agent commission position label. Its category matches the agency commission
    ''' pair, so both are listed in the same group.
    ''' </summary>
    <Category("Main Document"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Vertreter-Provision' an.")>
    Public Overridable Property LabelMainDocumentPositionAgentProvision_1Normal As String
        Get
            Return LabelMainDocumentPositionAgentProvision_1Normal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionAgentProvision_1Normal_Private = value
        End Set
    End Property

    <Category("Main Document"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Vertreter-Provision' an.")>
    Public Overridable Property LabelMainDocumentPositionAgentProvision_3ToolTipNormal As String
        Get
            Return LabelMainDocumentPositionAgentProvision_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionAgentProvision_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the sales type position label. The Description names the field, and the property
    ''' stores only the caption.
    ''' </summary>
    <Category("Main Document"),
     Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Verkaufs-Art' an.")>
    Public Overridable Property LabelMainDocumentPositionSalesCharacter_1Normal As String
        Get
            Return LabelMainDocumentPositionSalesCharacter_1Normal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionSalesCharacter_1Normal_Private = value
        End Set
    End Property

    <Category("Main Document"),
     Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Verkaufs-Art' an.")>
    Public Overridable Property LabelMainDocumentPositionSalesCharacter_3ToolTipNormal As String
        Get
            Return LabelMainDocumentPositionSalesCharacter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionSalesCharacter_3ToolTipNormal_Private = value
        End Set
    End Property

#Region "LoadParameter Document - Label(s)"

    ''' <summary>
    ''' A nested region only affects the editor outline and changes nothing about the members inside
    ''' it. The square brackets are escaped-identifier syntax, so callers use the plain name
    ''' lbl_MainDocument_Position_Commission. As an auto-implemented property of type Text, it
    ''' starts at the default value of Text, and the Content setting makes designer serialization
    ''' write out the members of that value.
    ''' </summary>
    <Category("Main Document"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Position - Kommission' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property [lbl_MainDocument_Position_Commission] As Text

    ''' <summary>
    ''' Same layout as the commission label. The Description and category are the only things that
    ''' set it apart in the grid.
    ''' </summary>
    <Category("Main Document"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Position - Muster' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property [lbl_MainDocument_Position_Model] As Text

    ''' <summary>
    ''' First of two numbered agent commission labels. Each is a separate auto-implemented property,
    ''' so setting one never affects the other.
    ''' </summary>
    <Category("Main Document"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Position - Vertreter-Provision 2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property [lbl_MainDocument_Position_AgentProvision2] As Text

    ''' <summary>
    ''' Agent commission label for the third level, with the same serialization setting as the
    ''' labels above.
    ''' </summary>
    <Category("Main Document"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Position - Vertreter-Provision 3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property [lbl_MainDocument_Position_AgentProvision3] As Text

#End Region

    ''' <summary>
    ''' Caption for the purchase price position label, back in the parent "Main Document" region and
    ''' category. It uses the same pass-through field access as the other String captions.
    ''' </summary>
    <Category("Main Document"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'E.K.-Preis' an.")>
    Public Overridable Property LabelMainDocumentPositionBasePrice_1Normal As String
        Get
            ' Returns LabelMainDocumentPositionBasePrice_1Normal_Private unchanged. An override in
            ' a derived class can replace this without changing the field.
            Return LabelMainDocumentPositionBasePrice_1Normal_Private
        End Get
        Set(value As String)
            LabelMainDocumentPositionBasePrice_1Normal_Private = value
        End Set
    End Property

#End Region

End Class
