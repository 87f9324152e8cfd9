' Holds the captions for placeholder text boxes that show a document's sums, payment state,
' commission and discount percentages, header and footer texts, container volumes and dunning
' dates, exposed to a designer or PropertyGrid under one TextBoxPlaceHolder category. Two storage
' styles sit side by side: auto-implemented properties of type Text, serialized by content, and
' String properties that pass straight through to matching _Private fields. The String ones come
' in pairs per field, a _1Normal help caption and a _3ToolTipNormal tooltip, while each Text
' property covers its field alone. No member calls another or needs a call order; the only shared
' state is the _Private fields, which any code in the class can read or write directly. The class
' declares Implements iLanguage_KanBan, but none of these properties has an Implements clause, so
' in Visual Basic none of them implements a member of that interface.
Imports System.ComponentModel

Partial Public Class LanguageOptions : Implements iLanguage_KanBan
#Region "TextBoxPlaceHolder"
    ''' <summary>
    ''' Auto-implemented, so the compiler supplies a hidden backing field and no code runs on get or
    ''' set. DesignerSerializationVisibility.Content tells a designer serializer to write out the
    ''' members of the Text object held here rather than the reference itself, so the caption is
    ''' persisted through the Text object's own settable values. Category files the property under
    ''' TextBoxPlaceHolder in a PropertyGrid, and Description supplies the German help line shown
    ''' beneath the grid.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Netto-Summe Gesamt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentSumNetFull As Text
    ''' <summary>
    ''' Unlike the Text properties, this is a plain String kept in its own _Private field. The
    ''' setter stores the value exactly as given, so Nothing or an empty string is kept unchanged,
    ''' with no trimming, validation or change notification. Its description calls it the help
    ''' caption for the document's total sum, and it pairs with the tooltip property that follows.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Total-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumTotal_1Normal() As String
        Get
            ' Reads the field directly, so a value assigned to the _Private field anywhere else in
            ' the class appears here at once.
            Return Text_TextBoxPlaceHolder_DocumentSumTotal_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumTotal_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip half of the total-sum pair. The _1 and _3 suffixes separate caption from tooltip; no
    ''' pair in this region has a _2 member.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Total-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumTotal_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumTotal_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumTotal_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The addition sum's pair follows the total-sum layout exactly: the same category, no
    ''' serialization attribute, and a getter and setter bound to one field of its own.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Zuschlagfähige Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAddition_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAddition_1Normal_Private
        End Get
        Set(value As String)
            ' Each setter must write the same field its getter reads. Pointing either at a
            ' neighbouring pair's field would still compile but would silently mix two captions.
            Text_TextBoxPlaceHolder_DocumentSumAddition_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The String properties carry no DesignerSerializationVisibility attribute, so a designer
    ''' applies the default Visible setting and serializes the string value itself. That suits
    ''' String, which has no members worth writing out by content.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Zuschlagfähige Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAddition_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAddition_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAddition_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The reduction sum's pair mirrors the addition pair above, with its own two _Private fields
    ''' for caption and tooltip.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Abschlagfähige Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumReduction_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumReduction_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumReduction_1Normal_Private = value
        End Set
    End Property
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Abschlagfähige Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumReduction_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumReduction_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumReduction_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The cash-discount-qualifying sum gets the same caption and tooltip pair. The long property
    ''' name is repeated in its field name, so renaming one without the other breaks the getter and
    ''' setter.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontofähige Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_1Normal_Private = value
        End Set
    End Property
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Skontofähige Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The gross-profit pair. Like every String pair here, it starts from whatever its _Private
    ''' fields already hold, since no default value is assigned in these accessors.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rohertrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumGrossProfit_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumGrossProfit_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumGrossProfit_1Normal_Private = value
        End Set
    End Property
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Rohertrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumGrossProfit_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumGrossProfit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumGrossProfit_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The incoming-payments sum pair. Its tooltip description speaks of the payments' sum, while
    ''' this caption's description names only the incoming payments.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Zahlungseingang' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumIncomingPayments_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumIncomingPayments_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumIncomingPayments_1Normal_Private = value
        End Set
    End Property
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Summe Zahlungseingang' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumIncomingPayments_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumIncomingPayments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumIncomingPayments_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Pair for the number of incoming payments, as opposed to their sum above. Only the caption
    ''' text differs; the storage is still a String with no numeric handling.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Anzahl Zahlungseingänge' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCountIncomingPayments_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentCountIncomingPayments_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentCountIncomingPayments_1Normal_Private = value
        End Set
    End Property
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Anzahl Zahlungseingänge' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCountIncomingPayments_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentCountIncomingPayments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentCountIncomingPayments_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Pair for the payment status of the document. It is stored the same way as the sums, because
    ''' these properties hold only label text, never the status value itself.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Status-Zahlungseingang' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentStatusIncomingPayments_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentStatusIncomingPayments_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentStatusIncomingPayments_1Normal_Private = value
        End Set
    End Property
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Status-Zahlungseingang' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentStatusIncomingPayments_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentStatusIncomingPayments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentStatusIncomingPayments_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Pair for the open remaining balance, the last String pair in the region. Everything after it
    ''' uses the Text style.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Offene Restsumme' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentAccountBalance_1Normal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentAccountBalance_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentAccountBalance_1Normal_Private = value
        End Set
    End Property
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Offene Restsumme' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentAccountBalance_3ToolTipNormal() As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentAccountBalance_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentAccountBalance_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' From here to the end of the region, every property returns to the Text style with Content
    ''' serialization. None of them has a separate tooltip partner, so the one Text value carries
    ''' everything its field needs.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Aus Kundenportal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentIsCustomerPortalOrder As Text
    ''' <summary>
    ''' The commission and discount percentage captions run in sequence. Agency commission comes
    ''' first, followed by the two agent commissions.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Agentur-Provision - Prozent' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentPercentAgencyProvision As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Vertreter-Provision 1  - Prozent' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentPercentAgentProvision As Text
    ''' <summary>
    ''' The number 2 in the property name marks the second agent commission, beside the unnumbered
    ''' first one above.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Agentur-Provision 2 - Prozent' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentPercentAgent2Provision As Text
    ''' <summary>
    ''' The first discount percentage. The name carries no number, while its description numbers it
    ''' 1, matching the 2 on the next property.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rabatt 1 - Prozent' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentPercentAllowance As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rabatt 2 - Prozent' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentPercentAllowance2 As Text
    ''' <summary>
    ''' Caption for the document's reason field, followed by the one for the document's object
    ''' field.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Beleg-Grund' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentReason As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Objekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentObject As Text
    ''' <summary>
    ''' Caption for the written-off sum. The dunning fee caption follows, and both sit ahead of the
    ''' dunning dates further down.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Ausgebucht-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentSumAdjust As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Mahngebühr' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentDunningLetterSum As Text
    ''' <summary>
    ''' The header and footer text captions sit next to each other, each a standalone Text with no
    ''' tooltip pair.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Kopftext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentHeader As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Fusstext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentFooter As Text
    ''' <summary>
    ''' The container captions run from description and information through total volume to free
    ''' volume and reserved share.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Container-Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentContainerDescription As Text

    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Container-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentContainerInfo As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Container-Volumen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentContainerVolume As Text
    ''' <summary>
    ''' Free container volume as an absolute amount, which its description gives in cubic metres.
    ''' The next property shows the same quantity as a percentage, so both need captions that say
    ''' which unit they show.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Freies Container-Volumen (m³)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentContainerVolumeFreeSum As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Freies Container-Volumen (%)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentContainerVolumeFreePercent As Text
    ''' <summary>
    ''' The reserved-volume percentage. Together with the free-volume percentage it describes the
    ''' same container from both sides.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Belegtes Container-Volumen (%)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentContainerVolumeReservedPercent As Text

    ''' <summary>
    ''' The dunning dates are numbered 0 to 3. Per the descriptions, Date0 is the account-statement
    ''' date and Dates 1 to 3 are the first, second and third reminders, so the digit follows the
    ''' reminder stage rather than counting from one.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum Kontoauszug' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_Date0 As Text
    ''' <summary>
    ''' The first-reminder date, stage 1 of the numbered Date0 to Date3 sequence.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum 1. Mahnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_Date1 As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum 2. Mahnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_Date2 As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum 3. Mahnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_Date3 As Text
    ''' <summary>
    ''' The advocate and write-off dates follow the numbered reminder dates. They carry names
    ''' instead of stage numbers.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum Rechtsanwalt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_AdvocatDate As Text
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum Ausgebucht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_AdjustDate As Text
    ''' <summary>
    ''' The consideration-reduction date and the sum after it close the dunning group. They are the
    ''' only captions in it that carry both a date and an amount for the same event.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum Entgeltminderung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionDate As Text
    ''' <summary>
    ''' The last caption in the region. Adding another one means giving it the same category and, if
    ''' it is a Text, the same Content serialization, so that it appears and persists like its
    ''' neighbours.
    ''' </summary>
    <ComponentModel.Category("TextBoxPlaceHolder")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Summe Entgeltminderung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionSum As Text

#End Region
End Class
