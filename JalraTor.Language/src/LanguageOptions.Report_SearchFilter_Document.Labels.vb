' Holds the editable captions and tooltip texts for a report screen's document search filter and
' its account-movement choices, as one part of the LanguageOptions class. Every member is an
' Overridable property that passes a value straight to or from one backing field, with no
' conversion, defaulting or validation beyond a null check. Two storage styles sit side by side:
' String pairs, where _1Normal is the caption and _3ToolTipNormal the tooltip, and Text objects
' marked for content serialization. Most txt_ setters ignore Nothing, while every lbl_ setter and
' two txt_ setters store it as given, so callers must know which kind they touch.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Report - Filter - Kontobewegung - Auswahl Zahlungseingänge
    ''' </summary>
    <Category("Agent")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Kontobewegung - Auswahl Zahlungseingänge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_AccountMovement_IncomingPayments() As Text
        Get
            ' Returns the stored Text exactly as held. Since the setter below accepts Nothing,
            ' this getter can also yield Nothing, so callers must check for it before reading the
            ' caption's members.
            Return _lbl_ReportSearch_AccountMovement_IncomingPayments
        End Get
        Set(value As Text)
            ' Stores the value with no null check, unlike the guarded txt_ setters further down.
            ' Assigning Nothing here really clears the caption, and later reads return Nothing.
            _lbl_ReportSearch_AccountMovement_IncomingPayments = value
        End Set
    End Property

    ''' <summary>
    ''' Report - Filter - Kontobewegung - Auswahl Zahlungsausgänge
    ''' </summary>
    <Category("Agent")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Kontobewegung - Auswahl Zahlungsausgänge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_AccountMovement_CashOut() As Text
        Get
            ' Reads back whatever the last assignment stored, including Nothing; nothing in the
            ' getter creates or substitutes a default Text.
            Return _lbl_ReportSearch_AccountMovement_CashOut
        End Get
        Set(value As Text)
            ' Unconditional store. A subclass can override this property because it is
            ' Overridable, so a derived language class may add its own handling without changing
            ' callers.
            _lbl_ReportSearch_AccountMovement_CashOut = value
        End Set
    End Property

    ''' <summary>
    ''' Report - Filter - Kontobewegung - Auswahl Storno
    ''' </summary>
    <Category("Agent")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Kontobewegung - Auswahl Storno' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportSearch_AccountMovement_Cancelation() As Text
        Get
            ' Getter of the third account-movement choice. It follows the same unguarded pattern
            ' as the incoming and outgoing payment captions above it.
            Return _lbl_ReportSearch_AccountMovement_Cancelation
        End Get
        Set(value As Text)
            ' Stores Nothing as readily as a real Text. If you add a null guard here to match the
            ' txt_ properties, check any code that clears this caption on purpose.
            _lbl_ReportSearch_AccountMovement_Cancelation = value
        End Set
    End Property


#Region "Report_SearchFilter_Document_DocumentChapter"
    ''' <summary>
    ''' Beleg-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentDate_1Normal() As String
        Get
            ' Returns the caption string unchanged. An empty string or Nothing passes straight
            ' through, so the control that shows it decides how a missing caption looks.
            Return Label_Report_SearchFilterDocumentDate_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Accepts any string, including Nothing and the empty string; no trimming or length
            ' rule applies. The paired tooltip property below is stored in a separate field, so
            ' setting one never changes the other.
            Label_Report_SearchFilterDocumentDate_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentDate_3ToolTipNormal() As String
        Get
            ' Tooltip half of the document-date pair. It is read and written on its own, so a
            ' caption can exist without a tooltip and the other way round.
            Return Label_Report_SearchFilterDocumentDate_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain assignment of the tooltip text. The same _3ToolTipNormal suffix marks every
            ' tooltip in this file, which keeps caption and tooltip fields apart by name alone.
            Label_Report_SearchFilterDocumentDate_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Erstellungs-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Erstellungs-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterCreationDate_1Normal() As String
        Get
            ' The creation-date caption is backed by a field whose name uses NewDate instead of
            ' CreationDate. A search for the property name will not find the field, so a rename
            ' has to update both names by hand.
            Return Label_Report_SearchFilterNewDate_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Writes to the NewDate-named field. The property's public name is what designers and
            ' callers see, and it stays CreationDate no matter what the field is called.
            Label_Report_SearchFilterNewDate_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Erstellungs-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Erstellungs-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterCreationDate_3ToolTipNormal() As String
        Get
            ' The tooltip also reads from a NewDate-named field, matching the caption above. Keep
            ' the two field names consistent if either one is renamed.
            Return Label_Report_SearchFilterNewDate_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the creation-date tooltip with no check. Nothing and an empty string are both
            ' kept as given.
            Label_Report_SearchFilterNewDate_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentNumber"
    ''' <summary>
    ''' Beleg-Nummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentNumber_1Normal() As String
        Get
            ' Returns the document-number caption unchanged. This String pair is separate from the
            ' txt_ Text property for the same search field near the end of the file, and neither
            ' one reads the other.
            Return Label_Report_SearchFilterDocumentNumber_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain store of the caption. Changing the txt_ counterpart further down does not
            ' update this value.
            Label_Report_SearchFilterDocumentNumber_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg-Nummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentNumber_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the document-number filter. It is independent of the caption and
            ' may be Nothing if it was never assigned.
            Return Label_Report_SearchFilterDocumentNumber_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip exactly as passed in.
            Label_Report_SearchFilterDocumentNumber_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentNumberFree"
    ''' <summary>
    ''' Beleg - Freie Belegnummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Suchfilter - Beleg - Freie Belegnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_Document_NumberFree() As Text
        Get
            ' Unguarded Text getter for the free document number. It may return Nothing, and the
            ' matching txt_ property further down is also unguarded, so both sides of this filter
            ' can end up empty.
            Return _lbl_Report_SearchFilter_Document_NumberFree
        End Get
        Set(value As Text)
            ' Stores Nothing without complaint, in line with the other lbl_ captions in this file.
            _lbl_Report_SearchFilter_Document_NumberFree = value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentCustomerSign"
    ''' <summary>
    ''' Beleg - Zeichen des Kunden 
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Suchfilter - Beleg - Zeichen des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_Document_CustomerSign() As Text
        Get
            ' Returns the customer-sign caption as stored. As with the free document number, its
            ' txt_ counterpart also accepts Nothing.
            Return _lbl_Report_SearchFilter_Document_CustomerSign
        End Get
        Set(value As Text)
            ' Unconditional assignment. If you add a null guard here, do the same for the txt_
            ' counterpart so the pair behaves the same way.
            _lbl_Report_SearchFilter_Document_CustomerSign = value
        End Set
    End Property

#End Region

#Region "Report_SearchFilter_Document_ProcessNumber"
    ''' <summary>
    ''' Vorgangs-Nummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Vorgangs-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterProcessNumber_1Normal() As String
        Get
            ' Caption for the process-number filter. This String value is kept apart from the
            ' guarded txt_ property for the same field.
            Return Label_Report_SearchFilterProcessNumber_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain store with no validation.
            Label_Report_SearchFilterProcessNumber_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Vorgangs-Nummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Vorgangs-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterProcessNumber_3ToolTipNormal() As String
        Get
            ' Returns the process-number tooltip, which may be Nothing or empty.
            Return Label_Report_SearchFilterProcessNumber_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip as given.
            Label_Report_SearchFilterProcessNumber_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentDateCustomer"
    ''' <summary>
    ''' Beleg-Datum des Kunden
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg-Datum des Kunden' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentDateCustomer_1Normal() As String
        Get
            ' Caption for the customer's document date. The From and To txt_ properties for this
            ' filter are stored separately and both ignore Nothing.
            Return Label_Report_SearchFilterDocumentDateCustomer_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain assignment of the customer-date caption.
            Label_Report_SearchFilterDocumentDateCustomer_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg-Datum des Kunden
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg-Datum des Kunden' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentDateCustomer_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the customer document date.
            Return Label_Report_SearchFilterDocumentDateCustomer_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip unchanged.
            Label_Report_SearchFilterDocumentDateCustomer_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentNumberCustomer"
    ''' <summary>
    ''' Beleg-Nummer des Kunden
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg-Nummer des Kunden' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentNumberCustomer_1Normal() As String
        Get
            ' Caption for the customer's document number, returned unchanged.
            Return Label_Report_SearchFilterDocumentNumberCustomer_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain assignment, and Nothing is accepted.
            Label_Report_SearchFilterDocumentNumberCustomer_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg-Nummer des Kunden
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg-Nummer des Kunden' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentNumberCustomer_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the customer document-number filter.
            Return Label_Report_SearchFilterDocumentNumberCustomer_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip as given.
            Label_Report_SearchFilterDocumentNumberCustomer_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_PrintSelection"
    ''' <summary>
    ''' Beleg Druckauswahl
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg Druckauswahl' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentPrintSelection_1Normal() As String
        Get
            ' Caption for the print-selection filter. Its day-count txt_ property further down is
            ' stored on its own and does not follow this value.
            Return Label_Report_SearchFilterDocumentPrintSelection_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain store of the print-selection caption.
            Label_Report_SearchFilterDocumentPrintSelection_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg Druckauswahl
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg Druckauswahl' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentPrintSelection_3ToolTipNormal() As String
        Get
            ' Tooltip getter for print selection. It may return Nothing if it was never set.
            Return Label_Report_SearchFilterDocumentPrintSelection_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the print-selection tooltip unchanged.
            Label_Report_SearchFilterDocumentPrintSelection_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentIdentification"
    ''' <summary>
    ''' Beleg Kennzeichnung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg Kennzeichnung' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIdentificationSelection_1Normal() As String
        Get
            ' Caption for the identification selection. The field name carries the same
            ' IdentificationSelection stem as the property, so the two can be traced to each other
            ' directly.
            Return Label_Report_SearchFilterDocumentIdentificationSelection_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain assignment with no validation.
            Label_Report_SearchFilterDocumentIdentificationSelection_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg Kennzeichnung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg Kennzeichnung' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIdentificationSelection_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the identification selection.
            Return Label_Report_SearchFilterDocumentIdentificationSelection_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip as given.
            Label_Report_SearchFilterDocumentIdentificationSelection_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_Dunning"
    ''' <summary>
    ''' Beleg - Alle mit Mahnen gekennzeichnet
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg - Alle mit Mahnen gekennzeichnet' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentDunning_1Normal() As String
        Get
            ' Caption for the dunning-marked filter. It is separate from the lbl_ dunning-date
            ' Text property further down, which covers the search by reminder date.
            Return Label_Report_SearchFilterDocumentDunning_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain store, and Nothing is accepted.
            Label_Report_SearchFilterDocumentDunning_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg - Alle mit Mahnen gekennzeichnet
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg - Alle mit Mahnen gekennzeichnet' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentDunning_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the dunning-marked filter.
            Return Label_Report_SearchFilterDocumentDunning_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the dunning tooltip unchanged.
            Label_Report_SearchFilterDocumentDunning_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentIncomingPaymentsNotOk"
    ''' <summary>
    ''' Beleg Zahlungseingang
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Beleg Zahlungseingang' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsNotOk_1Normal() As String
        Get
            ' Caption for the incoming-payment filter. The NotOk part of the name is used as it
            ' stands, and the getter only returns the stored string.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsNotOk_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain assignment of the incoming-payment caption.
            Label_Report_SearchFilterDocumentIncomingPaymentsNotOk_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Beleg Zahlungseingang
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Beleg Zahlungseingang' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsNotOk_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the incoming-payment filter.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsNotOk_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip as given.
            Label_Report_SearchFilterDocumentIncomingPaymentsNotOk_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentIncomingPaymentsDate"
    ''' <summary>
    ''' Zahlungseingangs-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Zahlungseingangs-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsDate_1Normal() As String
        Get
            ' Caption for the incoming-payment date. The matching From and To txt_ properties near
            ' the end of the file both ignore Nothing, unlike this String property.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsDate_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain store of the payment-date caption.
            Label_Report_SearchFilterDocumentIncomingPaymentsDate_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Zahlungseingangs-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Zahlungseingangs-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsDate_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the payment date.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsDate_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip unchanged.
            Label_Report_SearchFilterDocumentIncomingPaymentsDate_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentIncomingPaymentsComment"
    ''' <summary>
    ''' Bemerkung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Zahlungseingangs-Bemerkung' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsComment_1Normal() As String
        Get
            ' Caption for the incoming-payment comment. It pairs with the guarded txt_ comment
            ' property, which is the last member of the file.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsComment_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain assignment with no trimming or length check.
            Label_Report_SearchFilterDocumentIncomingPaymentsComment_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Bemerkung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Zahlungseingangs-Bemerkung' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsComment_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the payment comment.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsComment_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip as given.
            Label_Report_SearchFilterDocumentIncomingPaymentsComment_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentIncomingPaymentsCancelation"
    ''' <summary>
    ''' Storno
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Zahlungseingangs-Storno' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsCancelation_1Normal() As String
        Get
            ' Caption for the cancellation filter on incoming payments. It is separate from the
            ' lbl_ cancellation Text near the top of the file, so a change to one does not reach
            ' the other.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsCancelation_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain store, and Nothing is accepted.
            Label_Report_SearchFilterDocumentIncomingPaymentsCancelation_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Storno
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Zahlungseingangs-Storno' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsCancelation_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the payment cancellation filter.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsCancelation_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip unchanged.
            Label_Report_SearchFilterDocumentIncomingPaymentsCancelation_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentIncomingPaymentsCancelationDate"
    ''' <summary>
    ''' Storno-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Storno-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsCancelationDate_1Normal() As String
        Get
            ' Caption for the cancellation date, returned as stored.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsCancelationDate_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain assignment of the cancellation-date caption.
            Label_Report_SearchFilterDocumentIncomingPaymentsCancelationDate_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Storno-Datum
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Storno-Datum' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsCancelationDate_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the cancellation date.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsCancelationDate_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the tooltip as given.
            Label_Report_SearchFilterDocumentIncomingPaymentsCancelationDate_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_DocumentIncomingPaymentsCommentCancelation"
    ''' <summary>
    ''' Storno-Bemerkung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Zahlungseingangs - Storno-Bemerkung' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsCancelationComment_1Normal() As String
        Get
            ' Caption for the cancellation comment on incoming payments.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsCancelationComment_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Plain store with no validation.
            Label_Report_SearchFilterDocumentIncomingPaymentsCancelationComment_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Storno-Bemerkung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Zahlungseingangs - Storno-' ein.")>
    Public Overridable Property Label_Report_SearchFilterDocumentIncomingPaymentsCancelationComment_3ToolTipNormal() As String
        Get
            ' Tooltip getter for the cancellation comment. The property's Description attribute
            ' text is shown in the designer, but this getter only returns the stored string.
            Return Label_Report_SearchFilterDocumentIncomingPaymentsCancelationComment_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the cancellation-comment tooltip unchanged.
            Label_Report_SearchFilterDocumentIncomingPaymentsCancelationComment_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Report_SearchFilter_Document_TakeOverStatus"

    ''' <summary>
    ''' Beleg - Status der Beleg-Übernahme
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Suchfilter - Beleg - Status der Beleg-Übernahme' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_Document_TakeOverStatus() As Text
        Get
            ' Returns the take-over-status caption, which may be Nothing because the setter below
            ' does not guard it.
            Return _lbl_Report_SearchFilter_Document_TakeOverStatus
        End Get
        Set(value As Text)
            ' Unconditional store, the same as the other lbl_ captions.
            _lbl_Report_SearchFilter_Document_TakeOverStatus = value
        End Set
    End Property

#End Region

#Region "Report_SearchFilter_Document_DunningDate"

    ''' <summary>
    ''' Beleg - Suche nach Mahndatum 1., 2. oder 3. Mahnung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Suchfilter - Beleg - Suche nach Mahndatum 1., 2. oder 3. Mahnung)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_SearchFilter_Document_DunningDate() As Text
        Get
            ' Returns the dunning-date caption. This one Text covers the search by first, second
            ' or third reminder date.
            Return _lbl_Report_SearchFilter_Document_DunningDate
        End Get
        Set(value As Text)
            ' Plain assignment, and Nothing clears the caption.
            _lbl_Report_SearchFilter_Document_DunningDate = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Beleg-Datum von
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Beleg-Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_DateFrom() As Text
        Get
            ' Returns the document-date From text. It stays non-null once a non-null Text has been
            ' assigned, because the setter refuses Nothing.
            Return _txt_Report_SearchFilter_Document_DateFrom
        End Get
        Set(value As Text)
            ' Assigning Nothing is silently ignored, not treated as a clear. For example, if
            ' instance A is stored and the property is then set to Nothing, the getter still
            ' returns A. No exception is raised, so the caller cannot tell the assignment was
            ' dropped.
            If value IsNot Nothing Then
                ' Reached only for a non-null value, which replaces the previous instance.
                _txt_Report_SearchFilter_Document_DateFrom = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Beleg-Datum bis
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Beleg-Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_DateTo() As Text
        Get
            ' Getter for the document-date To text. It shares the null-ignoring rule of its From
            ' partner, so a From and To pair behave the same way.
            Return _txt_Report_SearchFilter_Document_DateTo
        End Get
        Set(value As Text)
            ' Same guard as the From setter: Nothing leaves the current Text in place.
            If value IsNot Nothing Then
                ' Replaces the stored instance only when a real value arrives.
                _txt_Report_SearchFilter_Document_DateTo = value
            End If
        End Set
    End Property

#Region "Report_SearchFilter_Document_CreationDate"
    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Erstellungs-Datum von
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Erstellungs-Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_CreationDateFrom() As Text
        Get
            ' Returns the creation-date From text. Its field name uses CreationDate, unlike the
            ' NewDate-named String fields above.
            Return _txt_Report_SearchFilter_Document_CreationDateFrom
        End Get
        Set(value As Text)
            ' Drops Nothing, so this value cannot be reset to null through the property.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_CreationDateFrom = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Erstellungs-Datum bis
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Erstellungs-Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_CreationDateTo() As Text
        Get
            ' Getter for the creation-date To text, which is guarded like its From partner.
            Return _txt_Report_SearchFilter_Document_CreationDateTo
        End Get
        Set(value As Text)
            ' Ignores Nothing and keeps the earlier Text.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_CreationDateTo = value
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Beleg-Nummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_Number() As Text
        Get
            ' Returns the document-number text. Because its setter is guarded, it differs from the
            ' free-number and customer-sign txt_ properties just below it.
            Return _txt_Report_SearchFilter_Document_Number
        End Get
        Set(value As Text)
            ' Null guard: an assignment of Nothing is discarded without notice.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_Number = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Suchfilter - Beleg - Freie Belegnummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suchfilter - Beleg - Freie Belegnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_NumberFree() As Text
        Get
            ' Unlike its neighbours, this getter can return Nothing after a null assignment,
            ' because the setter below has no guard.
            Return _txt_Report_SearchFilter_Document_NumberFree
        End Get
        Set(value As Text)
            ' Stores Nothing as given. This is one of only two txt_ setters here without a null
            ' check, so code that reads it must handle a missing Text.
            _txt_Report_SearchFilter_Document_NumberFree = value
        End Set
    End Property

    ''' <summary>
    ''' Suchfilter - Beleg - Zeichen des Kunden
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suchfilter - Beleg - Zeichen des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_CustomerSign() As Text
        Get
            ' Getter for the customer-sign text. It may return Nothing for the same reason as the
            ' free-number text above.
            Return _txt_Report_SearchFilter_Document_CustomerSign
        End Get
        Set(value As Text)
            ' Unguarded assignment, the second txt_ setter that accepts Nothing.
            _txt_Report_SearchFilter_Document_CustomerSign = value
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Vorgangsnummer
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Vorgangsnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_ProcessNumber() As Text
        Get
            ' Returns the process-number text, which is guarded against null assignment.
            Return _txt_Report_SearchFilter_Document_ProcessNumber
        End Get
        Set(value As Text)
            ' Ignores Nothing and keeps the current Text in place.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_ProcessNumber = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Beleg-Datum des Kunden von
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Beleg-Datum des Kunden von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_DateFromCustomer() As Text
        Get
            ' Getter for the customer document date From.
            Return _txt_Report_SearchFilter_Document_DateFromCustomer
        End Get
        Set(value As Text)
            ' Null assignments are dropped, the same as for the other From and To date texts.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_DateFromCustomer = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Beleg-Datum des Kunden bis
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Beleg-Datum des Kunden bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_DateToCustomer() As Text
        Get
            ' Getter for the customer document date To.
            Return _txt_Report_SearchFilter_Document_DateToCustomer
        End Get
        Set(value As Text)
            ' Ignores Nothing, which keeps the customer date range's From and To texts consistent
            ' in their handling.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_DateToCustomer = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Beleg-Nummer des Kunden
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Beleg-Nummer des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_NumberCustomer() As Text
        Get
            ' Returns the customer document-number text.
            Return _txt_Report_SearchFilter_Document_NumberCustomer
        End Get
        Set(value As Text)
            ' Guarded setter: Nothing is ignored.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_NumberCustomer = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Beleg Druck-Datum älter als (Tage)
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Beleg Druck-Datum älter als (Tage)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_InPrintDataOlderThan() As Text
        Get
            ' Returns the text for the print-date age filter, counted in days. The member name
            ' InPrintDataOlderThan is used as it stands.
            Return _txt_Report_SearchFilter_Document_InPrintDataOlderThan
        End Get
        Set(value As Text)
            ' Drops Nothing, so the age-filter text stays set once it has been assigned.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_InPrintDataOlderThan = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Zahlungseingang - Datum von
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Datum von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_IncomingPayments_DateFrom() As Text
        Get
            ' Getter for the incoming-payment date From.
            Return _txt_Report_SearchFilter_Document_IncomingPayments_DateFrom
        End Get
        Set(value As Text)
            ' Ignores Nothing, matching the payment-date To setter below.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_IncomingPayments_DateFrom = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Zahlungseingang - Datum bis
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Datum bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_IncomingPayments_DateTo() As Text
        Get
            ' Getter for the incoming-payment date To.
            Return _txt_Report_SearchFilter_Document_IncomingPayments_DateTo
        End Get
        Set(value As Text)
            ' Null guard: a Nothing assignment leaves the previous Text unchanged.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_IncomingPayments_DateTo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Report-Auswahl - Suchfilter Belege - Zahlungseingang - Bemerkung
    ''' </summary>
    <Category("Report_SearchFilter_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Bemerkung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Document_IncomingPayments_Comment() As Text
        Get
            ' Returns the incoming-payment comment text. This is the last guarded txt_ property in
            ' the file.
            Return _txt_Report_SearchFilter_Document_IncomingPayments_Comment
        End Get
        Set(value As Text)
            ' Ignores Nothing, so this text can only be replaced by another non-null instance,
            ' never cleared through the property.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Document_IncomingPayments_Comment = value
            End If
        End Set
    End Property


End Class
