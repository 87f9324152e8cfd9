' Holds the texts for many message boxes and short status words as read/write String properties,
' each stored in and read straight from its own backing field with no conversion, check or
' default. Every property has Category("Messages") and a German Description attribute, so a
' System.ComponentModel-based editor such as a PropertyGrid groups them under one heading and
' shows the description as help text. The properties are Overridable, so a derived language class
' can replace how a text is stored or returned. No property reads another's field and no call
' order is required: a caller assigns a text and reads it back whenever the matching box is shown.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' The Description says this is the warning for importing a list that is not an article
    ''' serial-number list into those lists. Only the Category and Description attributes give it
    ''' meaning to an editor; the property name is what code uses to fetch the text.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Artikel-Seriennummer Liste ist, in Artikel-Seriennummer Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportArticleSerialNumber As String
        Get
            ' No fallback text is substituted: if the field was never assigned, its initial value
            ' comes back unchanged, so a caller showing this text gets nothing useful until a
            ' language has been loaded or set.
            Return _MessageBoxReportImportNotReportArticleSerialNumber
        End Get
        Set(ByVal value As String)
            ' The value is stored exactly as given: Nothing, an empty string, leading or trailing
            ' spaces and embedded line breaks are all kept and later shown in the box as entered.
            _MessageBoxReportImportNotReportArticleSerialNumber = value
        End Set
    End Property 'MessageBoxReportImportNotReportArticleSerialNumber

    ''' <summary>
    ''' The warning for importing a list that is not a document list into document lists; it follows
    ''' the same field-backed pattern as the serial-number message above.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Beleg-Liste ist, in Beleg-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDocumentReport As String
        Get
            ' Reading through the property, not the field, matters because an override in a
            ' derived class may return text from somewhere other than this field.
            Return _MessageBoxReportImportNotReportDocumentReport
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportDocumentReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportDocumentReport

    ''' <summary>
    ''' The warning for a list that is not an order-document list being imported into order-document
    ''' lists; this text is separate from the plain document-list message, so changing one never
    ''' changes the other.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Bestellbeleg-Liste ist, in Bestellbeleg-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDocumentBookingReport As String
        Get
            Return _MessageBoxReportImportNotReportDocumentBookingReport
        End Get
        Set(ByVal value As String)
            ' Assigning here affects only this order-document list message; the single-document
            ' order message further down has its own field.
            _MessageBoxReportImportNotReportDocumentBookingReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportDocumentBookingReport

    ''' <summary>
    ''' The warning for importing into document-position lists; this text and the order-position
    ''' text below are kept in separate fields.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Belegposition-Liste ist, in Belegposition-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDocumentPositionReport As String
        Get
            Return _MessageBoxReportImportNotReportDocumentPositionReport
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportDocumentPositionReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportDocumentPositionReport

    ''' <summary>
    ''' The warning for importing into order-document-position lists, the ordering counterpart of
    ''' the position-list message above.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Bestellbelegposition-Liste ist, in Bestellbelegposition-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDocumentPositionBookingReport As String
        Get
            Return _MessageBoxReportImportNotReportDocumentPositionBookingReport
        End Get
        Set(ByVal value As String)
            ' The text is replaced as a whole; nothing here combines it with the document-position
            ' message or any other text.
            _MessageBoxReportImportNotReportDocumentPositionBookingReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportDocumentPositionBookingReport

    ''' <summary>
    ''' The warning for importing a list that is not an incoming-payments list into
    ''' incoming-payments lists.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Zahlungseingangs-Liste ist, in Zahlungseingangs-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDocumentIncomingPaymentsReport As String
        Get
            Return _MessageBoxReportImportNotReportDocumentIncomingPaymentsReport
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportDocumentIncomingPaymentsReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportDocumentIncomingPaymentsReport

    ''' <summary>
    ''' The warning for importing a list that is not an account-movement list into account-movement
    ''' lists.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Kontobewegungs-Liste ist, in Kontobewegungs-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportAccountMovementReport As String
        Get
            Return _MessageBoxReportImportNotReportAccountMovementReport
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportAccountMovementReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportAccountMovementReport

    ''' <summary>
    ''' The Description calls this a discount list while the name says Provision; a maintainer
    ''' picking the property by name should check which list it is shown for.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Rabatt-Liste ist, in Rabatt-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportProvisionReport As String
        Get
            Return _MessageBoxReportImportNotReportProvisionReport
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportProvisionReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportProvisionReport

    ''' <summary>
    ''' The warning for importing a list that is not a dunning letter into dunning letters; unlike
    ''' most neighbours it names a single letter, not a list of them.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Mahnung ist, in Mahnung zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDunningLetter As String
        Get
            Return _MessageBoxReportImportNotReportDunningLetter
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportDunningLetter = value
        End Set
    End Property 'MessageBoxReportImportNotReportDunningLetter

    ''' <summary>
    ''' The warning for importing into data-medium-exchange lists; the underscores inside the name
    ''' are part of the identifier and must match the backing field exactly.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Datenträgeraustauschliste ist, in Datenträgeraustauschlisten zu importieren.")>
    Overridable Property MessageBoxReportImportNotReport_Global_DataMediumExchange As String
        Get
            Return _MessageBoxReportImportNotReport_Global_DataMediumExchange
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReport_Global_DataMediumExchange = value
        End Set
    End Property 'MessageBoxReportImportNotReport_Global_DataMediumExchange

    ''' <summary>
    ''' Header text of the box that asks whether the commission movements really should be deleted;
    ''' the Description marks it as the box heading, not its body.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie den Kopf der Nachricht einer Message-Box ein, für die Frage, ob wirklich eine Löschung der Prov. Bewegungen gemacht werden soll.")>
    Overridable Property MessageBoxELTADEXCommissionCalcuClear_Header As String
        Get
            ' This header and MessageBoxELTADEXCommissionCalcuClear_Message make up one
            ' confirmation box before commission entries are cleared. They are held in
            ' separate fields and nothing ties them together, so each has to be filled on its
            ' own.
            Return _MessageBoxELTADEXCommissionCalcuClear_Header
        End Get
        Set(ByVal value As String)
            ' Storing a header here leaves the paired message text untouched; a translation that
            ' changes the wording of one should be checked against the other.
            _MessageBoxELTADEXCommissionCalcuClear_Header = value
        End Set
    End Property 'MessageBoxELTADEXCommissionCalcuClear_Header

    ''' <summary>
    ''' Body text of the same delete-confirmation box whose heading is the property above; the two
    ''' are read separately when the box is built.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für die Frage, ob wirklich eine Löschung der Prov. Bewegungen gemacht werden soll.")>
    Overridable Property MessageBoxELTADEXCommissionCalcuClear_Message As String
        Get
            Return _MessageBoxELTADEXCommissionCalcuClear_Message
        End Get
        Set(ByVal value As String)
            ' Whatever is assigned here is the whole question shown to the user; an empty value
            ' would leave a confirmation box with only a heading.
            _MessageBoxELTADEXCommissionCalcuClear_Message = value
        End Set
    End Property 'MessageBoxELTADEXCommissionCalcuClear_Message

    ''' <summary>
    ''' Heading of the information box shown once deleting the commission movements has run through,
    ''' the follow-up to the confirmation pair above.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie den Kopf der Nachricht einer Message-Box ein, für die Info,  dass die Löschung der Prov. Bewegungen durchgelaufen ist.")>
    Overridable Property MessageBoxELTADEXCommissionCalcuClearDone_Header As String
        Get
            Return _MessageBoxELTADEXCommissionCalcuClearDone_Header
        End Get
        Set(ByVal value As String)
            ' Kept apart from the confirmation heading, so the "done" box can carry its own title.
            _MessageBoxELTADEXCommissionCalcuClearDone_Header = value
        End Set
    End Property 'MessageBoxELTADEXCommissionCalcuClearDone_Header

    ''' <summary>
    ''' Body of the same "done" box; like the other pairs, heading and body are assigned and read
    ''' independently.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für die Info,  dass die Löschung der Prov. Bewegungen durchgelaufen ist.")>
    Overridable Property MessageBoxELTADEXCommissionCalcuClearDone_Message As String
        Get
            Return _MessageBoxELTADEXCommissionCalcuClearDone_Message
        End Get
        Set(ByVal value As String)
            _MessageBoxELTADEXCommissionCalcuClearDone_Message = value
        End Set
    End Property 'MessageBoxELTADEXCommissionCalcuClearDone_Message

    ''' <summary>
    ''' The warning for importing a list that is not a voucher list into voucher lists; the
    ''' "_Constant_" part of the name is kept as it stands.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Gutscheinliste ist, in Gutscheinlisten zu importieren.")>
    Overridable Property MessageBoxReportImportNotReport_Constant_Bonus As String
        Get
            Return _MessageBoxReportImportNotReport_Constant_Bonus
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReport_Constant_Bonus = value
        End Set
    End Property 'MessageBoxReportImportNotReport_Constant_Bonus

    ''' <summary>
    ''' The warning for importing a list that is not a stock list into stock lists.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Lagerliste ist, in Lagerlisten zu importieren.")>
    Overridable Property MessageBoxReportImportNotReport_Constant_Stock As String
        Get
            Return _MessageBoxReportImportNotReport_Constant_Stock
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReport_Constant_Stock = value
        End Set
    End Property 'MessageBoxReportImportNotReport_Constant_Stock

    ''' <summary>
    ''' The warning for importing a list that is not a contract list into contract lists.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Vertragsliste ist, in Vertragslisten zu importieren.")>
    Overridable Property MessageBoxReportImportNotReport_MainAgreement As String
        Get
            Return _MessageBoxReportImportNotReport_MainAgreement
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReport_MainAgreement = value
        End Set
    End Property 'MessageBoxReportImportNotReport_MainAgreement

    ''' <summary>
    ''' The warning for importing a list that is not an appointment list into appointment lists.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Terminliste ist, in Terminlisten zu importieren.")>
    Overridable Property MessageBoxReportImportNotReport_Meeting As String
        Get
            Return _MessageBoxReportImportNotReport_Meeting
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReport_Meeting = value
        End Set
    End Property 'MessageBoxReportImportNotReport_Meeting

    ''' <summary>
    ''' The warning for importing a list that is not an inventory list into inventory lists.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Inventurliste ist, in Inventurlisten zu importieren.")>
    Overridable Property MessageBoxReportImportNotReport_Inventory As String
        Get
            Return _MessageBoxReportImportNotReport_Inventory
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReport_Inventory = value
        End Set
    End Property 'MessageBoxReportImportNotReport_Inventory

    ''' <summary>
    ''' The warning for importing into single documents rather than document lists, which have their
    ''' own message above.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Beleg ist, in Beleg zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDocument As String
        Get
            Return _MessageBoxReportImportNotReportDocument
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportDocument = value
        End Set
    End Property 'MessageBoxReportImportNotReportDocument

    ''' <summary>
    ''' The warning for importing a list that is not a cash receipt into cash receipts.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche kein Kassenbon ist, in Kassenbon zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportCashRegister As String
        Get
            Return _MessageBoxReportImportNotReportCashRegister
        End Get
        Set(ByVal value As String)
            _MessageBoxReportImportNotReportCashRegister = value
        End Set
    End Property 'MessageBoxReportImportNotReportCashRegister

    ''' <summary>
    ''' The warning for importing into cash-register closing reports, kept apart from the
    ''' cash-receipt text just above.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche kein Kassenabschlag ist, in Kassenabschlag zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportCashRegisterReport As String
        Get
            Return _MessageBoxReportImportNotReportCashRegisterReport
        End Get
        Set(ByVal value As String)
            ' Last of the properties backed by an underscore-prefixed field; from here on the
            ' backing fields use a "_Private" suffix, and the name in Get and Set must match the
            ' field in both places.
            _MessageBoxReportImportNotReportCashRegisterReport = value
        End Set
    End Property 'MessageBoxReportImportNotReportCashRegisterReport

    ''' <summary>
    ''' Nachricht einer Message-Box für den Versuch eine Liste, welche keine Bestellbeleg ist, in Bestellbelege zu importieren.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Bestellbeleg ist, in Bestellbelege zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportDocumentBooking As String
        Get
            ' Reads the "_Private" field; this is the single-document order message, distinct from
            ' the order-document list message earlier in the class.
            Return MessageBoxReportImportNotReportDocumentBooking_Private
        End Get
        Set(ByVal value As String)
            ' A second assignment simply overwrites the first; no history of earlier texts is
            ' kept.
            MessageBoxReportImportNotReportDocumentBooking_Private = value
        End Set
    End Property



    ''' <summary>
    ''' Nachricht einer Message-Box für den Versuch eine Liste, welche keine Wiedervorlage-Liste ist, in Ereignis-Listen zu importieren.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Wiedervorlage-Liste ist, in Ereignis-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportActionEventReport As String
        Get
            ' The Description and summary speak of a non-reminder list going into event lists; the
            ' wording differs from the reminder-list message below only in the target list type.
            Return MessageBoxReportImportNotReportActionEventReport_Private
        End Get
        Set(ByVal value As String)
            ' Storing here does not touch the reminder-list message, even though both descriptions
            ' start with the same wording.
            MessageBoxReportImportNotReportActionEventReport_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Nachricht einer Message-Box für den Versuch eine Liste, welche keine Wiedervorlage-Liste ist, in Wiedervorlage-Listen zu importieren.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein, für den Versuch eine Liste, welche keine Wiedervorlage-Liste ist, in Wiedervorlage-Listen zu importieren.")>
    Overridable Property MessageBoxReportImportNotReportActionReminderReport As String
        Get
            ' The warning for importing a list that is not a reminder list into reminder lists.
            Return MessageBoxReportImportNotReportActionReminderReport_Private
        End Get
        Set(ByVal value As String)
            MessageBoxReportImportNotReportActionReminderReport_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für das Auftreten eines Fehlers beim Import von Word-Dokumenten
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Auftreten eines Fehlers beim Import von Word-Dokumenten ein.")>
    Overridable Property MessageBoxTextProcessingImportError As String
        Get
            ' Text shown when importing a Word document fails; it is a fixed string, so any error
            ' detail has to be shown by the caller next to it.
            Return MessageBoxTextProcessingImportError_Private
        End Get
        Set(ByVal value As String)
            ' The setter keeps the text as is; no error code or exception message is merged in
            ' here.
            MessageBoxTextProcessingImportError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für den temporären Programmpfad
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen aller Dateien aus dem temporären Programmpfad an.")>
    Overridable Property MessageBoxDeleteTempPath As String
        Get
            ' The Description says this is the message about deleting all files from the program's
            ' temporary path, while the summary only mentions the path; the text should fit a
            ' deletion notice or question.
            Return MessageBoxDeleteTempPath_Private
        End Get
        Set(ByVal value As String)
            MessageBoxDeleteTempPath_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für die Info, dass keine Dokumente diesem Ereignis hinterlegt wurden
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für die Info, dass keine Dokumente diesem Ereignis hinterlegt wurden.")> _
    Overridable Property MessageBoxNoneDocumentLinking() As String
        Get
            ' Text for the note that no documents are linked to this event; the empty parentheses
            ' in the declaration mean the same as none in Visual Basic.
            Return MessageBoxNoneDocumentLinking_Private
        End Get
        Set(ByVal value As String)
            ' Attributes above this property use the " _" line continuation and others use none;
            ' both forms compile the same way.
            MessageBoxNoneDocumentLinking_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für den Abbruch einer Listen Ausgabe
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für den Abbruch einer Listen oder Belegausgabe ein.")>
    Overridable Property MessageBoxReportCancel As String
        Get
            ' Text for cancelling a list or document output; per its Description it covers both,
            ' so it should not name just one of them.
            Return MessageBoxReportCancel_Private
        End Get
        Set(ByVal value As String)
            MessageBoxReportCancel_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für das Rückgängig machen der Änderungen
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Rückgängig machen der Änderungen ein.")>
    Overridable Property MessageBox_Report_MakingCanceled() As String
        Get
            ' Text reporting that changes were undone; the summary and name differ in wording, and
            ' the property is read by this name.
            Return MessageBox_Report_MakingCanceled_Private
        End Get
        Set(ByVal value As String)
            MessageBox_Report_MakingCanceled_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Nachricht einer Message-Box für das Korrekte Ausführen der Bearbeitung
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Korrekte Ausführen der Bearbeitung ein.")>
    Overridable Property MessageBox_Report_MakingOk() As String
        Get
            ' Text confirming that processing finished correctly, the success counterpart of the
            ' cancel text just above.
            Return MessageBox_Report_MakingOk_Private
        End Get
        Set(ByVal value As String)
            MessageBox_Report_MakingOk_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für das Fehlen einer Tabelle innerhalb der Liste / Beleg
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Fehlen einer Tabelle innerhalb der Liste / Beleg ein.")> _
    Overridable Property MessageBoxLLNoObject() As String
        Get
            ' Text for a table missing inside a list or document layout; the "LL" prefix is part
            ' of the name and kept as is.
            Return MessageBoxLLNoObject_Private
        End Get
        Set(ByVal value As String)
            MessageBoxLLNoObject_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für eine Fehlerhafte Datenbank-Strukture innerhalb der Liste / Beleg
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für eine Fehlerhafte Datenbank-Strukture innerhalb der Liste / Beleg ein.")> _
    Overridable Property MessageBoxLLBadDatabaseStructure() As String
        Get
            ' Text for a faulty database structure inside a list or document layout.
            Return MessageBoxLLBadDatabaseStructure_Private
        End Get
        Set(ByVal value As String)
            MessageBoxLLBadDatabaseStructure_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für Fehlerhafte Ausdrücke innerhalb der Liste / Beleg
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für Fehlerhafte Ausdrücke innerhalb der Liste / Beleg ein.")> _
    Overridable Property MessageBoxLLExpressionError() As String
        Get
            ' Text for faulty expressions inside a list or document layout; together with the two
            ' properties above it gives three separate layout error texts.
            Return MessageBoxLLExpressionError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxLLExpressionError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für das Versenden eines Fehlerberichts
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Versenden eines Fehlerberichts")>
    Overridable Property Message_ErrorMailSent() As String
        Get
            ' Text confirming that an error report was sent by mail.
            Return Message_ErrorMailSent_Private
        End Get
        Set(ByVal value As String)
            Message_ErrorMailSent_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für das Versenden eines Reports
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Versenden eines Reports")>
    Overridable Property Message_ReportMailSent() As String
        Get
            ' Text confirming that a report was sent by mail; report, Word and error-report
            ' confirmations are three separate fields.
            Return Message_ReportMailSent_Private
        End Get
        Set(ByVal value As String)
            Message_ReportMailSent_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für das Versenden eines Word-Dokument
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Versenden eines Word-Dokument")>
    Overridable Property Message_WordMailSent() As String
        Get
            ' Text confirming that a Word document was sent by mail.
            Return Message_WordMailSent_Private
        End Get
        Set(ByVal value As String)
            Message_WordMailSent_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für einen Fehler beim Versenden des Reports
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für einen Fehler beim Versenden des Reports")>
    Overridable Property Message_ReportMailError() As String
        Get
            ' Text for a failure while mailing a report, the error counterpart of the report
            ' confirmation above.
            Return Message_ReportMailError_Private
        End Get
        Set(ByVal value As String)
            Message_ReportMailError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für einen Fehler beim Versenden des Word-Dokument
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für einen Fehler beim Versenden des Word-Dokument")>
    Overridable Property Message_WordMailError() As String
        Get
            ' Text for a failure while mailing a Word document.
            Return Message_WordMailError_Private
        End Get
        Set(ByVal value As String)
            Message_WordMailError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für einen Fehler beim Export des Reports
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für einen Fehler beim Export des Reports")>
    Overridable Property Message_ExportReportError() As String
        Get
            ' Text for a failure while exporting a report; export errors and mail errors use
            ' different properties.
            Return Message_ExportReportError_Private
        End Get
        Set(ByVal value As String)
            Message_ExportReportError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für einen Fehler beim Export des Word-Dokument
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für einen Fehler beim Export des Word-Dokument")>
    Overridable Property Message_ExportWordError() As String
        Get
            ' Text for a failure while exporting a Word document.
            Return Message_ExportWordError_Private
        End Get
        Set(ByVal value As String)
            Message_ExportWordError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für falsche Zeichen im Bereich der Eingabe für 'Numerisch'
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Numerisch'")>
    Overridable Property MessageBoxControlTextBoxNumericError() As String
        Get
            ' Text for characters that are not allowed in a "numeric" input field.
            Return MessageBoxControlTextBoxNumericError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTextBoxNumericError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Währung'
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Währung'")> _
    Overridable Property MessageBoxControlTextBoxNumberError() As String
        Get
            ' Despite the name ending in NumberError, the Description ties this text to the
            ' currency input field, not the numeric one above.
            Return MessageBoxControlTextBoxNumberError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTextBoxNumberError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'E-Mail Adresse'
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'E-Mail Adresse'")> _
    Overridable Property MessageBoxControlTextBoxMailError() As String
        Get
            ' Text for characters not allowed in an e-mail address input field.
            Return MessageBoxControlTextBoxMailError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTextBoxMailError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Internet Adresse'
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Internet Adresse'")>
    Overridable Property MessageBoxControlTextBoxURLError() As String
        Get
            ' Text for characters not allowed in an internet address input field.
            Return MessageBoxControlTextBoxURLError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTextBoxURLError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Telefon / Telefax'
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Telefon / Telefax'")>
    Overridable Property MessageBoxControlTextBoxPhoneError() As String
        Get
            ' Text for characters not allowed in a phone or fax input field.
            Return MessageBoxControlTextBoxPhoneError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTextBoxPhoneError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Dateinamen'
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Dateinamen'")> _
    Overridable Property MessageBoxControlTextBoxFileError() As String
        Get
            ' Text for characters not allowed in a file name input field.
            Return MessageBoxControlTextBoxFileError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTextBoxFileError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für die Überschreitung der maximalen Textlänge.
    ''' Nachfolgend wird vom Programm die Länge an dieser Nachricht angehangen.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für die Überschreitung der maximalen Textlänge. Nachfolgend wird vom Programm die Länge an dieser Nachricht angehangen.")>
    Overridable Property MessageBoxControlTextBoxTextTooLarge() As String
        Get
            ' Per its Description the program appends the length after this text, so the stored
            ' wording should end where a number can follow; this property itself stores only the
            ' text and adds no number.
            Return MessageBoxControlTextBoxTextTooLarge_Private
        End Get
        Set(ByVal value As String)
            ' Any trailing space or colon the translator wants before the appended length must be
            ' part of the value stored here, since it is kept unchanged.
            MessageBoxControlTextBoxTextTooLarge_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für ein Eingabezwang
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für einen 'Eingabezwang' in diesem Feld.")>
    Overridable Property MessageBoxControlTextBoxIsEmptyNotAllowed() As String
        Get
            ' Text for a field where input is required and the box was left empty.
            Return MessageBoxControlTextBoxIsEmptyNotAllowed_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTextBoxIsEmptyNotAllowed_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für ein falsch eingegebenes Segment einer Ip-Adresse 
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für ein falsch eingegebenes Segment einer Ip-Adresse ein.")>
    Overridable Property MessageBoxControlIPTextBoxSegmentError() As String
        Get
            ' Text for a wrongly entered segment of an IP address, one part between the dots.
            Return MessageBoxControlIPTextBoxSegmentError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlIPTextBoxSegmentError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für einen falsch eingegebenen Wert einer Ip-Adresse
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für einen falsch eingegebenen Wert einer Ip-Adresse ein.")>
    Overridable Property MessageBoxControlIPTextBoxKeyDownError() As String
        Get
            ' Text for a wrongly entered value while typing into an IP address box, distinct from
            ' the segment and whole-address checks.
            Return MessageBoxControlIPTextBoxKeyDownError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlIPTextBoxKeyDownError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für eine falsch eingegebene Ip-Adresse
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für eine falsch eingegebene Ip-Adresse ein.")>
    Overridable Property MessageBoxControlIPTextBoxIpCheckError() As String
        Get
            ' Text for an IP address that fails as a whole, the last of the three IP texts.
            Return MessageBoxControlIPTextBoxIpCheckError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlIPTextBoxIpCheckError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Datum'
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Datum' ein")>
    Overridable Property MessageBoxControlDateBoxDateKeyDownError() As String
        Get
            ' Text for characters not allowed while typing a date; the check of a complete date
            ' has its own text below.
            Return MessageBoxControlDateBoxDateKeyDownError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlDateBoxDateKeyDownError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für ein falsch eingegebenes Datum
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für ein falsch eingegebenes Datum ein.")>
    Overridable Property MessageBoxControlDateBoxDateCheckError() As String
        Get
            ' Text for a date that was entered wrongly as a whole.
            Return MessageBoxControlDateBoxDateCheckError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlDateBoxDateCheckError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Zeit'
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Zeit' ein")> _
    Overridable Property MessageBoxControlTimeBoxTimeKeyDownError() As String
        Get
            ' Text for characters not allowed while typing a time.
            Return MessageBoxControlTimeBoxTimeKeyDownError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTimeBoxTimeKeyDownError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für ein falsch eingegebenes Zeit
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für ein falsch eingegebenes Zeit ein.")>
    Overridable Property MessageBoxControlTimeBoxTimeCheckError() As String
        Get
            ' Text for a time that was entered wrongly as a whole.
            Return MessageBoxControlTimeBoxTimeCheckError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlTimeBoxTimeCheckError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Zeit' 
    ''' </summary>
    <System.ComponentModel.Category("Messages")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für nicht erlaubte Zeichen im Bereich der Eingabe für 'Zeit' ein")> _
    Overridable Property MessageBoxControlCalendarWeekBoxCalendarWeekKeyDownError() As String
        Get
            ' The summary and Description name the time input, but the property belongs to the
            ' calendar-week box; it is looked up by name, so the name is what decides where it is
            ' used.
            Return MessageBoxControlCalendarWeekBoxCalendarWeekKeyDownError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlCalendarWeekBoxCalendarWeekKeyDownError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box für ein falsch eingegebenes Kalender-Woche
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für ein falsch eingegebenes Kalender-Woche ein.")>
    Overridable Property MessageBoxControlCalendarWeekBoxCalendarWeekCheckError() As String
        Get
            ' Text for a calendar week entered wrongly as a whole.
            Return MessageBoxControlCalendarWeekBoxCalendarWeekCheckError_Private
        End Get
        Set(ByVal value As String)
            MessageBoxControlCalendarWeekBoxCalendarWeekCheckError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box, wenn kein Datensatz gefunden wurde.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, wenn kein Datensatz gefunden wurde.")>
    Overridable Property MessageBoxNoRecordFound() As String
        Get
            ' Text shown when no record was found.
            Return MessageBoxNoRecordFound_Private
        End Get
        Set(ByVal value As String)
            MessageBoxNoRecordFound_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht einer Message-Box, wenn der eigegebene Datensatz bereits besteht.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, wenn der eigegebene Datensatz bereits besteht.")>
    Overridable Property MessageBoxNoDoubleRecords() As String
        Get
            ' Text shown when the entered record already exists, used where duplicates are
            ' refused.
            Return MessageBoxNoDoubleRecords_Private
        End Get
        Set(ByVal value As String)
            MessageBoxNoDoubleRecords_Private = value
        End Set
    End Property

#Region "Nein"

    ''' <summary>
    ''' Nachricht für nein. [MsgBox]
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'nein' ein.")>
    Overridable Property MessageNo() As String
        Get
            ' Word for "no" in message boxes, per its summary; the region around it only folds the
            ' code in the editor and has no effect at run time.
            Return MessageNo_Private
        End Get
        Set(ByVal value As String)
            ' Stored as given, so the caller decides how it is placed on a button or in the text.
            MessageNo_Private = value
        End Set
    End Property

#End Region

#Region "Ja"

    ''' <summary>
    ''' Nachricht für ja. [MsgBox]
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'ja' ein.")>
    Overridable Property MessageYes() As String
        Get
            ' Word for "yes" in message boxes; kept in a field separate from "no", so each can be
            ' translated on its own.
            Return MessageYes_Private
        End Get
        Set(ByVal value As String)
            MessageYes_Private = value
        End Set
    End Property

#End Region

#Region "Gesperrt"

    ''' <summary>
    ''' Nachricht einen gesperrten Datensatz. [MsgBox]
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'einen gesperrten Datensatz' ein.")>
    Overridable Property MessageLocked() As String
        Get
            ' Text marking a record as locked.
            Return MessageLocked_Private
        End Get
        Set(ByVal value As String)
            MessageLocked_Private = value
        End Set
    End Property

#End Region

#Region "Gesperrt Nicht"

    ''' <summary>
    ''' Nachricht einen nicht gesperrten Datensatz. [MsgBox]
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'einen nicht gesperrten Datensatz' ein.")>
    Overridable Property MessageLockedNot() As String
        Get
            ' Text marking a record as not locked; it pairs with the locked text, and each has its
            ' own field.
            Return MessageLockedNot_Private
        End Get
        Set(ByVal value As String)
            MessageLockedNot_Private = value
        End Set
    End Property

#End Region

#Region "Markiert"

    ''' <summary>
    ''' Nachricht einen markierten Datensatz. [MsgBox]
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'einen markiert Datensatz' ein.")>
    Overridable Property MessageMarked() As String
        Get
            ' Text marking a record as marked.
            Return MessageMarked_Private
        End Get
        Set(ByVal value As String)
            MessageMarked_Private = value
        End Set
    End Property

#End Region

#Region "Markiert Nicht"

    ''' <summary>
    ''' Nachricht einen nicht markierten Datensatz [MsgBox]
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'einen nicht markiert Datensatz' ein.")>
    Overridable Property MessageMarkedNot() As String
        Get
            ' Text marking a record as not marked, the counterpart of the marked text.
            Return MessageMarkedNot_Private
        End Get
        Set(ByVal value As String)
            MessageMarkedNot_Private = value
        End Set
    End Property

#End Region

#Region "IncomingPayments"

    ''' <summary>
    ''' Nachricht einen voll bezahlten Beleg
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'einen komplett gezahlten Beleg' ein.")>
    Overridable Property MessageIncomingPaymentsOK() As String
        Get
            ' Text for a document that is fully paid, grouped in the incoming-payments region.
            Return MessageIncomingPaymentsOK_Private
        End Get
        Set(ByVal value As String)
            MessageIncomingPaymentsOK_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Nachricht einen nicht voll bezahlten Beleg
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'einen offenen Beleg' ein.")>
    Overridable Property MessageIncomingPaymentsOKNot() As String
        Get
            ' Text for a document that is still open, not fully paid; it pairs with the fully-paid
            ' text above.
            Return MessageIncomingPaymentsOKNot_Private
        End Get
        Set(ByVal value As String)
            MessageIncomingPaymentsOKNot_Private = value
        End Set
    End Property

#End Region

End Class
