' Holds the editable texts for the main document area as plain properties: a list-view headline,
' message-box texts for deleting, checking and automatically booking incoming payments, texts for
' creating and resetting DTAUS and SEPA files, field descriptions, a context-menu tooltip, an
' import-form caption and labels for article ordering. Each property is Overridable and only
' passes its value to and from its own backing field, so the properties share no state and need no
' call order. All of them carry Category "Main_Document" and a German Description, which a
' PropertyGrid uses to group the entries and show help text.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Bereich: Main_Document"

#Region "Bereich: Beleg - Liste"

#Region "Datei: lvw_MainDocument.vb"

    ''' <summary>
    ''' Headline for the document-total entry of the list view in the incoming and outgoing payments
    ''' area. Like the other Message_ and Form_ entries, it uses a backing field named with a
    ''' _Private suffix, while the msg_, ContextMenu_, Description_ and lbl_ entries use a leading
    ''' underscore, so a new property has to follow the scheme of its group.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Beleg - Totalsumme' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPayments_Document_SumTotal_1Normal() As String
        Get
            ' Returns the field directly; no default or fallback text is applied here, so a value
            ' that was never assigned comes back as whatever the field holds.
            Return ListViewHeadline_MainDocument_IncomingPayments_Document_SumTotal_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The value is stored without trimming or validation, so an empty string or Nothing is
            ' kept and handed back unchanged by the getter.
            ListViewHeadline_MainDocument_IncomingPayments_Document_SumTotal_1Normal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region "Bereich: Zahlungseingang - maschinelle Buchung"

#Region "Datei: pnl_ControlIncomingPayments.vb"

    ''' <summary>
    ''' Confirmation text for the message box shown before incoming payments are deleted; it is
    ''' stored as plain text without any placeholder mentioned in its description.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Zahlungseingängen ein.")>
    Public Overridable Property Message_MainDocumentIncomingPaymentsDelete() As String
        Get
            ' A derived language class can override this property and return a fixed text instead
            ' of the field, because the property is declared Overridable.
            Return Message_MainDocumentIncomingPaymentsDelete_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentIncomingPaymentsDelete_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Warning text for the case where the document amount and the incoming payments differ, yet
    ''' the document is still to be marked as fully paid.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für die Warnung bei einer Differenz zwischen Beleg und Zahlungseingang ein, wenn diese als komplett gezahlt deklariert werden soll.")>
    Public Overridable Property Message_MainDocumentIncomingPaymentsOKWarning() As String
        Get
            Return Message_MainDocumentIncomingPaymentsOKWarning_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentIncomingPaymentsOKWarning_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Question text asking whether the remaining amount of a document should be written off.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für die Abfrage nach Ausbuchen des Restbetrages ein.")>
    Public Overridable Property Message_MainDocumentIncomingPaymentsAdjustInput() As String
        Get
            Return Message_MainDocumentIncomingPaymentsAdjustInput_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentIncomingPaymentsAdjustInput_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text telling the user that the incoming payments were reset because errors occurred.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message für die Zurücksetzung der Zahlungseingänge aufgrund von Fehlern.")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsError() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsError_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for cancelling the automatic booking of incoming payments.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message für den Abbruch der automatische Buchung der Zahlungseingänge ein.")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsCancel() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsCancel_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsCancel_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text confirming that the incoming payments were saved.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message für das erfolgreiche Speichern der Zahlungseingänge ein.")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsOK() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsOK_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsOK_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The description speaks of booking incoming payments negatively within the period, even
    ''' though the property name ends in NoBill; the stored text follows the description.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message für das Negative buchen von Zahlungseingängen in dem Zeitraum ein.")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsNoBill() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsNoBill_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsNoBill_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text shown while the automatic posting of incoming payments is being processed.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message für das Bearbeiten der automatischen Verbuchung von Zahlungseingängen ein.")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsShowStep() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsShowStep_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsShowStep_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Info text for the automatic invoice creation; its description names the #return# marker for
    ''' a line break, which this property keeps literally in the stored string.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Info für die auftomatische Rechnungserstellung ein. (#return# für Umbruch)")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsInfo() As String
        Get
            ' Returns the text with any #return# marker still in it; this property performs no
            ' replacement.
            Return Message_MainDocumentControlIncomingPaymentsInfo_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsInfo_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text saying that the DTAUS0 file already exists; per its description it may also ask
    ''' whether that file should be overwritten, so the wording has to work as a question.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Message an, dass die Datei: DTAUS0 bereits existiert und können abfragen ob diese Datei überschrieben werden soll. (#return# für Umbruch)")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsExistDTAUS0() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsExistDTAUS0_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsExistDTAUS0_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Same purpose as the DTAUS0 entry, but for an already existing SEPA file; it also keeps
    ''' #return# markers literally.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Message an, dass die Datei: SEPA bereits existiert und können abfragen ob diese Datei überschrieben werden soll. (#return# für Umbruch)")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsExistSEPA() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsExistSEPA_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsExistSEPA_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for a target path that no longer exists or a storage device that is not ready.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Message an, dass der angegebene Pfad nicht mehr existiert oder das Gerät worauf gespeichert werden soll nicht bereit ist. (#return# für Umbruch)")>
    Public Overridable Property Message_MainDocumentControlIncomingPaymentsPathNotExist() As String
        Get
            Return Message_MainDocumentControlIncomingPaymentsPathNotExist_Private
        End Get
        Set(ByVal value As String)
            Message_MainDocumentControlIncomingPaymentsPathNotExist_Private = value
        End Set
    End Property

    ''' <summary>
    ''' First of the msg_ entries for the automatic booking from invoice data; this one covers a
    ''' booking date that is not a working day. Besides Category and Description it carries
    ''' DesignerSerializationVisibility.Content, which tells the designer serializer to write the
    ''' contents of the value rather than the value as a reference.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Buchungsdatum ist kein Werktag' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_DateIsNotBusinessDay() As String
        Get
            ' Reads the underscore-prefixed field; like every getter here it applies no default or
            ' fallback text.
            Return _msg_Main_Document_Control_IncomingPayments_DateIsNotBusinessDay
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_DateIsNotBusinessDay = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for the editing step of the automatic booking from invoice data.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for successfully creating the DTAUS data while editing the automatic booking.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Datenerstellung erfolgreich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Ok() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Ok
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Counterpart of the DTAUS success text, shown when creating the DTAUS data fails.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Datenerstellung nicht erfolgreich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Error() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Error
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Error = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for a successful reversal of the DTAUS data.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Rückabwicklung erfolgreich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Ok() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Ok
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for a reversal of the DTAUS data that did not succeed.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Rückabwicklung nicht erfolgreich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Error() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Error
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Error = value
        End Set
    End Property

    ''' <summary>
    ''' Success text for creating SEPA data; its Description repeats the wording of the DTAUS
    ''' success entry word for word, so in a PropertyGrid only the property name tells the two texts
    ''' apart.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Datenerstellung erfolgreich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_SEPANew_Ok() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_SEPANew_Ok
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_SEPANew_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Failure text for creating SEPA data; its Description is again identical to the DTAUS failure
    ''' entry, so the name is the only distinction.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Datenerstellung nicht erfolgreich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_SEPANew_Error() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_SEPANew_Error
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_SEPANew_Error = value
        End Set
    End Property

    ''' <summary>
    ''' Warning text for DTAUS data creation when incoming payments were changed in the meantime.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Datenerstellung - Warnung für zwischenzeitlich veränderte Zahlungseingänge' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Warning_DataChanged() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Warning_DataChanged
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_DtausNew_Warning_DataChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Same warning as the creation case, but for the reversal step; the two differ only in whether
    ''' the text refers to creation or reversal.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeitung - Rückabwicklung - Warnung für zwischenzeitlich veränderte Zahlungseingänge' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Warning_DataChanged() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Warning_DataChanged
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Edit_DtausReset_Warning_DataChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Warning text shown when someone edits an incoming payment that was booked automatically;
    ''' unlike its neighbours it belongs to the single incoming payment rather than to the automatic
    ''' booking run.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Zahlungseingang - Warnung bei Änderung von automatischen Zahlungseingänge' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_IncomingPayments_Warning_Edit_AutomaticBooking() As String
        Get
            Return _msg_Main_Document_IncomingPayments_Warning_Edit_AutomaticBooking
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_IncomingPayments_Warning_Edit_AutomaticBooking = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for a single booking of the automatic run that succeeded.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Buchung OK' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Ok() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Ok
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for a booking that the automatic run skipped.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Buchung übergangen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Skip() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Skip
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Skip = value
        End Set
    End Property

    ''' <summary>
    ''' Error text for a booking where no account number was found.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Fehler - Keine Kontonummer gefunden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Error_NoAccountNumber() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Error_NoAccountNumber
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Error_NoAccountNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Error text for a booking where no valid SEPA company direct-debit mandate was found.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Fehler - Kein gültiges SEPA-Firmenlastschriftmandat gefunden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Error_NoSEPAMandat() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Error_NoSEPAMandat
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Error_NoSEPAMandat = value
        End Set
    End Property

    ''' <summary>
    ''' Error text for a failure while saving the data; besides #return#, its description names an
    ''' #error# placeholder for the error description, which this property stores literally.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Fehler - beim Speichern der Daten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #error# - für Fehlerbeschreibung")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_SaveError() As String
        Get
            ' Returns the text with #error# still in it; inserting the actual error description is
            ' not done by this property.
            Return _msg_Main_Document_Control_IncomingPayments_SaveError
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_SaveError = value
        End Set
    End Property

    ''' <summary>
    ''' Error text for a booking where no IBAN was found.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Fehler - Keine IBAN gefunden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Error_NoIBAN() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Error_NoIBAN
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Error_NoIBAN = value
        End Set
    End Property

    ''' <summary>
    ''' Error text for a booking where no BIC code was found.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Fehler - Kein BIC-Code gefunden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Error_NoBIC() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_Error_NoBIC
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Error_NoBIC = value
        End Set
    End Property

    ''' <summary>
    ''' Summary text for a run in which some bookings failed; its description names #anzahl# for the
    ''' number of failed bookings, so a stored text such as "Errors in #anzahl# bookings" keeps the
    ''' marker literally, and turning it into 3 is not done here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bei einigen Buchungen sind Fehler aufgetreten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #anzahl# - für Anzahl der Fehlerhaften Buchungen")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_Error() As String
        Get
            ' Returns the summary text unchanged, #anzahl# and #return# markers included.
            Return _msg_Main_Document_Control_IncomingPayments_Error
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_Error = value
        End Set
    End Property

    ''' <summary>
    ''' Question text for documents that have partial payments and dunning notices: asks whether the
    ''' dunning status should be removed so that later arrears can be dunned again.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Zahlungseingang - Mit Teilzahlungen und Mahnungen - Abfrage ob Mahnstatus entnommen werden soll damit spätere Rückstände wieder gemahnt werden können' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_IncomingPayments_PartPaymentDunning() As String
        Get
            Return _msg_Main_Document_IncomingPayments_PartPaymentDunning
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_IncomingPayments_PartPaymentDunning = value
        End Set
    End Property

    ''' <summary>
    ''' Info text for the collective booking of incoming payments when no record was selected for
    ''' processing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Info - Kein Datensatz zur Bearbeitung ausgewählt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_NoRecord() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_NoRecord
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_NoRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Info text for the collective booking confirming that the incoming payments were booked.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Info - Zahlungseingänge wurden gebucht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Control_IncomingPayments_SetIncomingPaymentsOk() As String
        Get
            Return _msg_Main_Document_Control_IncomingPayments_SetIncomingPaymentsOk
        End Get
        Set(ByVal value As String)
            _msg_Main_Document_Control_IncomingPayments_SetIncomingPaymentsOk = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of a description field for the comment attached to an incoming payment booked by
    ''' machine (DTAUS); unlike the msg_ entries it has no DesignerSerializationVisibility
    ''' attribute.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungseingang bei maschineller Buchung (DTAUS)' an.")>
    Public Overridable Property Description_MainDocumentIncomingPaymentsCommentMachineProcessing_1Normal() As String
        Get
            Return _Description_MainDocumentIncomingPaymentsCommentMachineProcessing_1Normal
        End Get
        Set(ByVal value As String)
            _Description_MainDocumentIncomingPaymentsCommentMachineProcessing_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the description field for the number of bookings in the machine-booking comment.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungseingang bei maschineller Buchung - Anzahl der Buchungen' an.")>
    Public Overridable Property Description_MainDocumentIncomingPaymentsCommentAutomaticPostingCount_1Normal() As String
        Get
            Return _Description_MainDocumentIncomingPaymentsCommentAutomaticPostingCount_1Normal
        End Get
        Set(ByVal value As String)
            _Description_MainDocumentIncomingPaymentsCommentAutomaticPostingCount_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the description field for the sum of bookings in the machine-booking comment; it
    ''' pairs with the count caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommentar für Zahlungseingang bei maschineller Buchung - Summe der Buchungen' an.")>
    Public Overridable Property Description_MainDocumentIncomingPaymentsCommentAutomaticPostingSum_1Normal() As String
        Get
            Return _Description_MainDocumentIncomingPaymentsCommentAutomaticPostingSum_1Normal
        End Get
        Set(ByVal value As String)
            _Description_MainDocumentIncomingPaymentsCommentAutomaticPostingSum_1Normal = value
        End Set
    End Property

#Region "Bereich: Kontextmenüs"

    ''' <summary>
    ''' Tooltip text for the context-menu entry that shows the status of an automatic booking.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten -  - Status der Buchung anzeigen' an.")>
    Public Overridable Property ContextMenu_Main_Document_Control_IncomingPayments_Status() As String
        Get
            Return _ContextMenu_Main_Document_Control_IncomingPayments_Status
        End Get
        Set(ByVal value As String)
            _ContextMenu_Main_Document_Control_IncomingPayments_Status = value
        End Set
    End Property

#End Region

#End Region

#Region "Datei: frm_Import.vb"

    ''' <summary>
    ''' Caption for the import form used by the automatic booking of incoming payments; it returns
    ''' to the _Private naming scheme.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Import-Formular im Bereich 'Automatische Buchung von Zahlungseingängen' an.")>
    Public Overridable Property Form_ControlIncomingPayments_1Normal() As String
        Get
            ' Returns the caption unchanged; an overriding class can supply its own text instead.
            Return Form_ControlIncomingPayments_1Normal_Private
        End Get
        Set(ByVal value As String)
            Form_ControlIncomingPayments_1Normal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region "Bereich: Lieferant - Artikelbestellung"

#Region "Datei: msg_ArticleOffers.vb"

    ''' <summary>
    ''' First of the label entries for article ordering; from here on the properties are typed Text
    ''' instead of String, and DesignerSerializationVisibility.Content asks the designer serializer
    ''' to write the members of the Text value rather than a single assignment.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Artikelbestellung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_BookingSelection_Headline() As Text
        Get
            ' Hands out the Text value held in the field, with no copy or default made by this
            ' getter.
            Return _lbl_Main_Document_BookingSelection_Headline
        End Get
        Set(ByVal value As Text)
            ' Replaces the stored Text value with the one passed in; no check is made on it here.
            _lbl_Main_Document_BookingSelection_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label text for the article information in the article-order view, also typed Text.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Artikelbestellung - Artikel Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ArticleInfo() As Text
        Get
            Return _lbl_Main_Document_ArticleInfo
        End Get
        Set(ByVal value As Text)
            _lbl_Main_Document_ArticleInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Label text for the supplier information in the article-order view.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Artikelbestellung - Lieferant Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DistributorInfo() As Text
        Get
            Return _lbl_Main_Document_DistributorInfo
        End Get
        Set(ByVal value As Text)
            _lbl_Main_Document_DistributorInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Label text for the supplier information shown in the selection; it sits next to the plain
    ''' supplier-info label and differs only in that role.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Artikelbestellung - Lieferant Info (Auswahl)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_MoreDistributorInfo() As Text
        Get
            Return _lbl_Main_Document_MoreDistributorInfo
        End Get
        Set(ByVal value As Text)
            _lbl_Main_Document_MoreDistributorInfo = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
