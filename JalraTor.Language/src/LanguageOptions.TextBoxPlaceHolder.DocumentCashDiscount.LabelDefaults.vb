' Holds the caption texts for placeholder text boxes so they can be edited as options. There are
' three groups: Text-valued captions for the cash-discount dates, sums and amounts of a document;
' String-valued default captions for the document-search fields; and String-valued default
' captions for the article fields of a bill of materials. Every property passes straight through
' to its own backing member, with no validation, conversion or change notification, so a read
' returns exactly what the last write stored. Each property is Overridable and tagged with the
' "TextBoxPlaceHolder" category, so a property grid lists them under that one heading with their
' German descriptions as help text. Only the Text-valued ones ask the designer to serialize their
' contents.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Public - Dim-Properties for VB-Options ..."

#Region "TextBoxPlaceHolder"

#Region "Beleg ..."

#Region "Skonto ..."

#Region "Datum 2 (Netto ergibt bei Begleich Skontodatum 2 , danach gilt Zieldatum)"


    ''' <summary>
    ''' Skonto Datum 2: 'txt_TextBoxPlaceHolder_Document_CashDiscount_Date2'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontodatum 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_Date2 As Text
        Get
            ' Returns the stored Text instance itself rather than a copy. Because the property is
            ' marked for Content serialization, the designer writes assignments to members of
            ' whatever object this getter returns.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_Date2
        End Get
        Set(ByVal value As Text)
            ' Replaces the whole Text object in the backing member. Nothing is not rejected, so
            ' after assigning Nothing the getter also returns Nothing.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_Date2 = value
        End Set
    End Property

#End Region '"Datum 2 (Netto ergibt bei Begleich Skontodatum 2 , danach gilt Zieldatum)"

#Region "Datum Gesamt (wobei Datum 2 ohne Skonto ist)"

    ''' <summary>
    ''' Skonto Datum Gesamt: 'txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontodatum Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete As Text
        Get
            ' Returns the caption object for the overall discount date. It is independent of the
            ' date-2 caption above, so editing one never changes the other.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete
        End Get
        Set(ByVal value As Text)
            ' Stores the new Text object as-is. No check ties it to the date-2 caption, so the two
            ' may hold any combination of values.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete = value
        End Set
    End Property

#End Region '"Datum Gesamt (wobei Datum 2 ohne Skonto ist)"

#Region "Summe Skonto 1 (wenn Skonto abgezogen)"

    ''' <summary>
    ''' Skonto Summe 1: 'txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontosumme 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1 As Text
        Get
            ' Returns the caption object for discount sum 1. This property only supplies the label
            ' text, and no sum is calculated anywhere in this class part.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1
        End Get
        Set(ByVal value As Text)
            ' Overwrites the sum-1 caption. A derived class may override the property, so callers
            ' going through the base type can reach different storage than this backing member.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1 = value
        End Set
    End Property

#End Region '"Summe Skonto 1 (wenn Skonto abgezogen)"

#Region "Summe Skonto 2 (nach Skonto-Abzug in Summe 1 , wenn wieder Skonto angewendet wird."

    ''' <summary>
    ''' Skonto Summe 2: 'txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontosumme 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2 As Text
        Get
            ' Returns the caption object for discount sum 2. Like the other Text captions, it is
            ' read through this getter when the designer serializes its contents.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2
        End Get
        Set(ByVal value As Text)
            ' Stores the sum-2 caption without inspecting it. An empty or partially filled Text
            ' object is kept exactly as given.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2 = value
        End Set
    End Property

#End Region '"Summe Skonto 2 (nach Skonto-Abzug in Summe 1 , wenn wieder Skonto angewendet wird."

#Region "Summe Skonto Gesamt (wobei Skonto 2 nicht abgezogen wird"

    ''' <summary>
    ''' Skonto Summe Gesamt: 'txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontosumme Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete As Text
        Get
            ' Returns the caption object for the total discount sum. There is no fallback to the
            ' sum-1 or sum-2 captions when it is unset.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete
        End Get
        Set(ByVal value As Text)
            ' Replaces the total-sum caption object. Since the getter hands back this same
            ' reference, later changes made to the object through the getter are visible here too.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete = value
        End Set
    End Property

#End Region '"Summe Skonto Gesamt (wobei Skonto 2 nicht abgezogen wird"

#Region "Skonto Betrag 1 (Summe 1 * Skonto in %"

    ''' <summary>
    ''' Skonto Betrag 1: 'txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontobetrag 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1 As Text
        Get
            ' Returns the caption object for discount amount 1. The percentage mentioned in the
            ' region title is not applied here; only the label is held.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1
        End Get
        Set(ByVal value As Text)
            ' Stores the amount-1 caption with no validation. Assigning the same object twice
            ' leaves the state unchanged.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1 = value
        End Set
    End Property

#End Region '"Skonto Betrag 1 (Summe 1 * Skonto in %"

#Region "Skonto Betrag 2 (Summe 2 * Skonto in %"

    ''' <summary>
    ''' Skonto Betrag 2: 'txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontobetrag 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2 As Text
        Get
            ' Returns the caption object for discount amount 2, kept in its own backing member
            ' separate from amount 1.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2
        End Get
        Set(ByVal value As Text)
            ' Overwrites the amount-2 caption. Nothing or any Text object is accepted without
            ' further checks.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2 = value
        End Set
    End Property

#End Region '"Skonto Betrag 2 (Summe 2 * Skonto in %"

#Region "Skonto Betrag Gesamt (Skonto 1 + Skonto 2)"

    ''' <summary>
    ''' Skonto Betrag Gesamt: 'txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete'
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontobetrag Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete As Text
        Get
            ' Returns the caption object for the total discount amount. It is not built from the
            ' amount-1 and amount-2 captions; it is a separately stored value.
            Return Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete
        End Get
        Set(ByVal value As Text)
            ' Stores the total-amount caption. This is the last Text-valued property, and the
            ' String-valued defaults that follow lack the Content serialization marker.
            Me._txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete = value
        End Set
    End Property

#End Region '("Skonto Betrag Gesamt (Skonto 1 + Skonto 2)")

#End Region '"Skonto ..."

#End Region '"Beleg ..."

#End Region '"TextBoxPlaceHolder"

#End Region '"Public - Dim-Properties for VB-Options ..."

#Region "VB-OPTIONS"

#Region "Beleg-Suche - Beschriftungen der Platzhalter-Textfelder ..."

#Region "Matchcode ..."

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Matchcode
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Matchcode' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelMatchCodeDefault_1Normal() As String
        Get
            ' Returns the default matchcode caption string unchanged. As a String property without
            ' a serialization attribute, it uses the designer's default handling of simple values.
            Return Me.Text_TextBoxPlaceHolder_LabelMatchCodeDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the matchcode default as given. Empty strings, whitespace and Nothing are all
            ' kept without trimming or replacement.
            Me.Text_TextBoxPlaceHolder_LabelMatchCodeDefault_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Firma ..."

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Firma
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Firma' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelCompanyDefault_1Normal() As String
        Get
            ' Returns the default caption for the company search field straight from its backing
            ' member.
            Return Me.Text_TextBoxPlaceHolder_LabelCompanyDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Assigns the company caption with no length or content checks. Overriding the
            ' property in a derived class bypasses this backing member entirely.
            Me.Text_TextBoxPlaceHolder_LabelCompanyDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Firma ..."

#Region "Beleg-Art (Auftrag, Rechnung, Gutschrift usw. ..."

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Art (Auftrag, Rechnung, Gutschrift usw.)
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Art (Auftrag, Rechnung, Gutschrift usw.' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentTypeDefault_1Normal() As String
        Get
            ' Returns the default caption for the document-type field. The caption text is
            ' free-form and is not matched against any list of document types here.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentTypeDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the document-type caption exactly as passed in.
            Me.Text_TextBoxPlaceHolder_LabelDocumentTypeDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Art (Auftrag, Rechnung, Gutschrift usw. ..."

#Region "Beleg-Datum ..."

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Datum
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Datum' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentDateDefault_1Normal() As String
        Get
            ' Returns the default caption for the document-date field. It is plain text, so no
            ' date formatting or culture handling takes place.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentDateDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the document-date caption. The value is a label, not a date, so no parsing is
            ' attempted.
            Me.Text_TextBoxPlaceHolder_LabelDocumentDateDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Datum ..."

#Region "Beleg-Nummer ..."

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Nummer
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentNumberDefault_1Normal() As String
        Get
            ' Returns the default caption for the document-number field without modification.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentNumberDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the document-number caption. A later write simply replaces the earlier one,
            ' with no history kept.
            Me.Text_TextBoxPlaceHolder_LabelDocumentNumberDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Nummer ..."

#Region "Beleg-Vorgangs-Nummer ..."

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Vorgangs-Nummer
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Vorgangs-Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentProcessNumberDefault_1Normal() As String
        Get
            ' Returns the default caption for the process-number field. It has its own backing
            ' member, so it differs from the document-number caption unless both are set to the
            ' same text.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentProcessNumberDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the process-number caption as given.
            Me.Text_TextBoxPlaceHolder_LabelDocumentProcessNumberDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Vorgangs-Nummer ..."

#Region "Wiedervorlage-Sachbearbeiter"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Wiedervorlage-Sachbearbeiter
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Wiedervorlage-Sachbearbeiter' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentDocumentReminderAdministratorDefault_1Normal() As String
        Get
            ' Returns the default caption for the follow-up clerk field. The doubled "Document" in
            ' the member name is used as-is by both accessors.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentDocumentReminderAdministratorDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the follow-up clerk caption. The backing member name must match the getter's
            ' exactly, or the two accessors would read and write different storage.
            Me.Text_TextBoxPlaceHolder_LabelDocumentDocumentReminderAdministratorDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Wiedervorlage-Sachbearbeiter"

#Region "Wiedervorlage-Datum"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Wiedervorlage-Datum
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Wiedervorlage-Datum' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentDocumentReminderDateDefault_1Normal() As String
        Get
            ' Returns the default caption for the follow-up date field unchanged.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentDocumentReminderDateDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the follow-up date caption without parsing or formatting.
            Me.Text_TextBoxPlaceHolder_LabelDocumentDocumentReminderDateDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Wiedervorlage-Datum"

#Region "Beleg-Druckdatum"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Druckdatum
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Druckdatum' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentDocumentInPrintDateDefault_1Normal() As String
        Get
            ' Returns the default caption for the print-date field.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentDocumentInPrintDateDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the print-date caption. Nothing is accepted and will be returned by the
            ' getter as Nothing.
            Me.Text_TextBoxPlaceHolder_LabelDocumentDocumentInPrintDateDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Druckdatum"

#Region "Beleg-Vertreter"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Vertreter
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Vertreter' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentAgentDefault_1Normal() As String
        Get
            ' Returns the default caption for the agent field. It is distinct from the
            ' agent-commission captions further down.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentAgentDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the agent caption as passed in.
            Me.Text_TextBoxPlaceHolder_LabelDocumentAgentDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Vertreter"

#Region "Verband"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Verband
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Verband' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentAssociationDefault_1Normal() As String
        Get
            ' Returns the default caption for the association field straight from its backing
            ' member.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentAssociationDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the association caption with no checks.
            Me.Text_TextBoxPlaceHolder_LabelDocumentAssociationDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Verband"

#Region "Beleg-Merkmal"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Merkmal
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Merkmal' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentNoteDefault_1Normal() As String
        Get
            ' Returns the default caption for the document-attribute field. Its member name says
            ' Note, while its description says Merkmal; the code ties the two only through this
            ' property.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentNoteDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the document-attribute caption unchanged.
            Me.Text_TextBoxPlaceHolder_LabelDocumentNoteDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Merkmal"

#Region "Beleg-Projekt"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Projekt
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Projekt' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentProjectDefault_1Normal() As String
        Get
            ' Returns the default caption for the project field.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentProjectDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the project caption. Because the property is Overridable, a subclass override
            ' may apply its own rules instead.
            Me.Text_TextBoxPlaceHolder_LabelDocumentProjectDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Projekt"

#Region "Beleg-Zahlungs-Art"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Zahlungs-Art
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Zahlungs-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentPaymentPracticeDefault_1Normal() As String
        Get
            ' Returns the default caption for the payment-method field. The text is not checked
            ' against payment practices known elsewhere.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentPaymentPracticeDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the payment-method caption exactly as given.
            Me.Text_TextBoxPlaceHolder_LabelDocumentPaymentPracticeDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Zahlungs-Art"

#Region "Beleg - Anzahl der Zahlungseingänge"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Anzahl der Zahlungseingänge
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Anzahl der Zahlungseingänge' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentIncomingPaymentsCountDefault_1Normal() As String
        Get
            ' Returns the default caption for the field showing the number of incoming payments.
            ' It is a label only, and no count is computed.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentIncomingPaymentsCountDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the incoming-payment count caption.
            Me.Text_TextBoxPlaceHolder_LabelDocumentIncomingPaymentsCountDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Anzahl der Zahlungseingänge"

#Region "Beleg - Zahlungseingang-Summe"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Zahlungseingang-Summe
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Zahlungseingang-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentIncomingPaymentsSumDefault_1Normal() As String
        Get
            ' Returns the default caption for the incoming-payment sum field, kept separate from
            ' the count caption above.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentIncomingPaymentsSumDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the incoming-payment sum caption without validation.
            Me.Text_TextBoxPlaceHolder_LabelDocumentIncomingPaymentsSumDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Zahlungseingang-Summe"

#Region "Beleg-Liefer-Art"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Liefer-Art
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Liefer-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentDeliveryConditionDefault_1Normal() As String
        Get
            ' Returns the default caption for the delivery-terms field.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentDeliveryConditionDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the delivery-terms caption as passed in.
            Me.Text_TextBoxPlaceHolder_LabelDocumentDeliveryConditionDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Liefer-Art"

#Region "Beleg-Versand-Art"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg-Versand-Art
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg-Versand-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentDispatchDefault_1Normal() As String
        Get
            ' Returns the default caption for the dispatch-method field. It is independent of the
            ' delivery-terms caption.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentDispatchDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the dispatch-method caption unchanged.
            Me.Text_TextBoxPlaceHolder_LabelDocumentDispatchDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg-Versand-Art"

#Region "Beleg - Agentur-Provision"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Agentur-Provision
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Agentur-Provision' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentCommercialAgencyProvisionDefault_1Normal() As String
        Get
            ' Returns the agency-commission caption for the search list. A later property shows
            ' the same description text in the grid, so only the member names tell the two apart.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentCommercialAgencyProvisionDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores this agency-commission caption. Writing it does not affect the similarly
            ' described Sum variant further down.
            Me.Text_TextBoxPlaceHolder_LabelDocumentCommercialAgencyProvisionDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Agentur-Provision"

#Region "Beleg - Vertreter-Provision 1"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Vertreter-Provision 1
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Vertreter-Provision 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentAgentProvisionDefault_1Normal() As String
        Get
            ' Returns the caption for agent commission 1. Its member name has no number, while the
            ' second agent's property carries Agent2.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentAgentProvisionDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the agent-commission-1 caption as given.
            Me.Text_TextBoxPlaceHolder_LabelDocumentAgentProvisionDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Vertreter-Provision 1"

#Region "Beleg - Vertreter-Provision 2"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Vertreter-Provision 2
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Vertreter-Provision 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentAgent2ProvisionDefault_1Normal() As String
        Get
            ' Returns the caption for agent commission 2 from its own backing member.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentAgent2ProvisionDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the agent-commission-2 caption. It is not linked to the first agent's caption
            ' in any way.
            Me.Text_TextBoxPlaceHolder_LabelDocumentAgent2ProvisionDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Vertreter-Provision 2"

#Region "Beleg - Anzahl der Positionen"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Anzahl der Positionen
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Anzahl der Positionen' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumCountPositionDefault_1Normal() As String
        Get
            ' Returns the default caption for the position-count field. It only labels the field;
            ' no positions are counted here.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumCountPositionDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the position-count caption.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumCountPositionDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Anzahl der Positionen"

#Region "Beleg - Anzahl der Artikel"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Anzahl der Artikel
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Anzahl der Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumCountArticleDefault_1Normal() As String
        Get
            ' Returns the default caption for the article-count field, kept separate from the
            ' position count.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumCountArticleDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the article-count caption without checks.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumCountArticleDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Anzahl der Artikel"

#Region "Beleg - Gesamt-Gewicht"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Gesamt-Gewicht
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Gesamt-Gewicht' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumWeightDefault_1Normal() As String
        Get
            ' Returns the default caption for the total-weight field. Any unit shown to the user
            ' comes only from this text.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumWeightDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the total-weight caption unchanged.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumWeightDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Gesamt-Gewicht"

#Region "Beleg - Beleg-Summe"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Beleg-Summe
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Beleg-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumDefault_1Normal() As String
        Get
            ' Returns the default caption for the document-sum field.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the document-sum caption as given.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Beleg-Summe"

#Region "Beleg - Rabatt-Summe"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Rabatt-Summe
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Rabatt-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumAllowanceDefault_1Normal() As String
        Get
            ' Returns the default caption for the first discount-allowance sum.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumAllowanceDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the first allowance-sum caption. It has its own backing member, separate from
            ' the second allowance below.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumAllowanceDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Rabatt-Summe"

#Region "Beleg - Rabatt-Summe 2"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Rabatt-Summe 2
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Rabatt-Summe 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumAllowance2Default_1Normal() As String
        Get
            ' Returns the default caption for the second allowance sum.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumAllowance2Default_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the second allowance-sum caption without validation.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumAllowance2Default_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Rabatt-Summe 2"

#Region "Beleg - Netto-Summe"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Netto-Summe
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Netto-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumNetDefault_1Normal() As String
        Get
            ' Returns the default caption for the net-sum field.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumNetDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the net-sum caption. No relation to the gross or total captions is enforced.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumNetDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Netto-Summe"

#Region "Beleg - Agentur-Provision"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Agentur-Provision
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Agentur-Provision' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumCommercialAgencyProvisionDefault_1Normal() As String
        Get
            ' Returns the Sum variant of the agency-commission caption. It is a separate member
            ' from the earlier agency-commission property, even though both carry the same grid
            ' description.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumCommercialAgencyProvisionDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the Sum variant of the agency-commission caption.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumCommercialAgencyProvisionDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Agentur-Provision"

#Region "Beleg - Vertreter-Provision"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Vertreter-Provision
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Vertreter-Provision' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumAgentProvisionDefault_1Normal() As String
        Get
            ' Returns the Sum variant of the agent-commission caption. Its description lacks the
            ' "1" that the earlier agent-commission property shows.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumAgentProvisionDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the agent-commission sum caption as passed in.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumAgentProvisionDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Vertreter-Provision"

#Region "Beleg - Rohertrag"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Rohertrag
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Rohertrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumGrossProfitDefault_1Normal() As String
        Get
            ' Returns the default caption for the gross-profit field. It is a label only, and no
            ' profit is calculated.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumGrossProfitDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the gross-profit caption unchanged.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumGrossProfitDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Rohertrag"

#Region "Beleg - Total-Summe"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Total-Summe
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Total-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumTotalDefault_1Normal() As String
        Get
            ' Returns the default caption for the total-sum field.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumTotalDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the total-sum caption. Writing it does not affect the document-sum or net-sum
            ' captions.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumTotalDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Total-Summe"

#Region "Beleg - Restsumme"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Restsumme
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Restsumme' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentAccountBalanceDefault_1Normal() As String
        Get
            ' Returns the default caption for the remaining-balance field. The member name says
            ' AccountBalance, while the description calls it Restsumme.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentAccountBalanceDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the remaining-balance caption as given.
            Me.Text_TextBoxPlaceHolder_LabelDocumentAccountBalanceDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Restsumme"

#Region "Beleg - Ausgebucht-Summe"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Ausgebucht-Summe
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Ausgebucht-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentSumAdjustDefault_1Normal() As String
        Get
            ' Returns the default caption for the written-off sum field.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentSumAdjustDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the written-off sum caption without checks.
            Me.Text_TextBoxPlaceHolder_LabelDocumentSumAdjustDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Ausgebucht-Summe"

#Region "Beleg - Mahngebühr"

    ''' <summary>
    ''' Beleg-Suche - Beschriftung der Platzhalter-Textfelder - Beleg - Mahngebühr
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Beleg - Mahngebühr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelDocumentDunningLetterSum_1Normal() As String
        Get
            ' Returns the dunning-fee caption. Unlike its neighbours, its member name has no
            ' "Default" part, so it must be referenced by this exact name.
            Return Me.Text_TextBoxPlaceHolder_LabelDocumentDunningLetterSum_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the dunning-fee caption. The backing member also lacks "Default", matching
            ' the getter.
            Me.Text_TextBoxPlaceHolder_LabelDocumentDunningLetterSum_1Normal_Private = value
        End Set
    End Property

#End Region '"Beleg - Mahngebühr"

#End Region '"Beleg-Suche - Beschriftung der Platzhalter-Textfelder ..."

#Region "Artikel der Stückliste - Beschriftungen der Platzhalter-Textfelder ..."

#Region "Artikel"

    ''' <summary>
    ''' Artikel der Stückliste - Beschriftung der Platzhalter-Textfelder - Artikel
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleDefault_1Normal() As String
        Get
            ' Returns the default caption for the article field of the bill-of-materials group. It
            ' is separate from every document-search caption above.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleDefault_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the article caption as passed in.
            Me.Text_TextBoxPlaceHolder_LabelArticleDefault_1Normal_Private = value
        End Set
    End Property

#End Region '"Artikel"

#Region "Artikelbeschreibung 1"

    ''' <summary>
    ''' Artikel der Stückliste - Beschriftung der Platzhalter-Textfelder - Artikelbeschreibung 1
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikelbeschreibung 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleDescription1Default_1Normal() As String
        Get
            ' Returns the default caption for article description 1. Descriptions 1 to 5 each have
            ' their own backing member.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleDescription1Default_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the description-1 caption. Nothing or an empty string is kept as-is.
            Me.Text_TextBoxPlaceHolder_LabelArticleDescription1Default_1Normal_Private = value
        End Set
    End Property

#End Region '"Artikelbeschreibung 1"

#Region "Artikelbeschreibung 2"

    ''' <summary>
    ''' Artikel der Stückliste - Beschriftung der Platzhalter-Textfelder - Artikelbeschreibung 2
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikelbeschreibung 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleDescription2Default_1Normal() As String
        Get
            ' Returns the default caption for article description 2.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleDescription2Default_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the description-2 caption without affecting the other description captions.
            Me.Text_TextBoxPlaceHolder_LabelArticleDescription2Default_1Normal_Private = value
        End Set
    End Property

#End Region '"Artikelbeschreibung 2"

#Region "Artikelbeschreibung 3"

    ''' <summary>
    ''' Artikel der Stückliste - Beschriftung der Platzhalter-Textfelder - Artikelbeschreibung 3
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikelbeschreibung 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleDescription3Default_1Normal() As String
        Get
            ' Returns the default caption for article description 3.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleDescription3Default_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the description-3 caption unchanged.
            Me.Text_TextBoxPlaceHolder_LabelArticleDescription3Default_1Normal_Private = value
        End Set
    End Property

#End Region '"Artikelbeschreibung 3"

#Region "Artikelbeschreibung 4"

    ''' <summary>
    ''' Artikel der Stückliste - Beschriftung der Platzhalter-Textfelder - Artikelbeschreibung 4
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikelbeschreibung 4' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleDescription4Default_1Normal() As String
        Get
            ' Returns the default caption for article description 4.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleDescription4Default_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the description-4 caption as given.
            Me.Text_TextBoxPlaceHolder_LabelArticleDescription4Default_1Normal_Private = value
        End Set
    End Property

#End Region '"Artikelbeschreibung 4"

#Region "Artikelbeschreibung 5"

    ''' <summary>
    ''' Artikel der Stückliste - Beschriftung der Platzhalter-Textfelder - Artikelbeschreibung 5
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Default-Beschriftung für Voreinstellung des Platzhalter-Textfeldes für 'Artikelbeschreibung 5' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LabelArticleDescription5Default_1Normal() As String
        Get
            ' Returns the default caption for article description 5, the last of the numbered
            ' description captions.
            Return Me.Text_TextBoxPlaceHolder_LabelArticleDescription5Default_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the description-5 caption. As with every property here, the value is kept
            ' verbatim, with no trimming, validation or change notification.
            Me.Text_TextBoxPlaceHolder_LabelArticleDescription5Default_1Normal_Private = value
        End Set
    End Property

#End Region '"Artikelbeschreibung 5"

#End Region '"Artikel der Stückliste - Beschriftungen der Platzhalter-Textfelder ..."

#End Region '"VB-OPTIONS"

End Class
