' Holds the captions of the document screen's menus, checkboxes, buttons and headline labels as
' overridable properties. Each property reads and writes one backing field with no conversion. The
' Category attribute groups them in a property grid, mostly under "Main_Document", and the
' Description attribute supplies the German hint shown for each entry.
' DesignerSerializationVisibility.Content makes the designer serializer write out the members of a
' caption object rather than assigning the object as a whole. Most setters store whatever they
' receive, including Nothing, while the two TextType button captions and the outgoing-payment date
' label ignore Nothing and keep their previous value. No property reads another, so they can be
' set in any order.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Controls"

    ''' <summary>
    ''' Caption of the menu entry that prints the selected document or documents. The getter returns
    ''' the field as stored and the setter overwrites it without any check. Assigning Nothing
    ''' therefore leaves the getter returning Nothing until a new caption is set, and there is no
    ''' fallback text.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - drucken' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Print As Text
        Get
            Return _mnu_Main_Document_Print
        End Get
        Set(value As Text)
            ' Unconditional store: unlike the guarded setters near the end of this class, a
            ' Nothing value replaces the current caption here.
            _mnu_Main_Document_Print = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the menu entry that shows a PDF copy of the selected documents. It shares the
    ''' Main_Document category with the print entry, so a property grid lists both in the same
    ''' group.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - Kopie (PDF) anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_CopyPdf As Text
        Get
            Return _mnu_Main_Document_CopyPdf
        End Get
        Set(value As Text)
            _mnu_Main_Document_CopyPdf = value
        End Set
    End Property
    ''' <summary>
    ''' Caption of the menu entry that sends the selected documents by mail. It belongs to the same
    ''' group as the print and PDF-copy entries, but each of the three has its own field, so
    ''' changing one never changes the others.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - per Mail versenden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Mail As Text
        Get
            Return _mnu_Main_Document_Mail
        End Get
        Set(value As Text)
            _mnu_Main_Document_Mail = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the menu entry that opens a claim for a single selected document. The
    ''' position-level claim captions further down use the same wording but a different category, so
    ''' the two levels appear in separate groups.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Reklamation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Claim As Text
        Get
            Return _mnu_Main_Document_Claim
        End Get
        Set(value As Text)
            _mnu_Main_Document_Claim = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the menu entry for viewing an existing claim on the selected document. It is
    ''' stored separately from the entry that creates a claim, so the two menu texts can differ.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Reklamation einsehen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ClaimEdit As Text
        Get
            Return _mnu_Main_Document_ClaimEdit
        End Get
        Set(value As Text)
            _mnu_Main_Document_ClaimEdit = value
        End Set
    End Property

    ''' <summary>
    ''' Category "Main_DocumentPosition" rather than "Main_Document". In a property grid this entry
    ''' and the next form their own group, apart from the document-level claim captions even though
    ''' the texts match. Changing the category string moves the entry to a different group.
    ''' </summary>
    <System.ComponentModel.Category("Main_DocumentPosition")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte Beleg-Position - Reklamation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_DocumentPosition_Claim As Text
        Get
            Return _mnu_Main_DocumentPosition_Claim
        End Get
        Set(value As Text)
            _mnu_Main_DocumentPosition_Claim = value
        End Set
    End Property

    ''' <summary>
    ''' Position-level counterpart of the view-claim caption. It uses the same Main_DocumentPosition
    ''' category string as the entry above, which keeps the pair together; any difference in
    ''' spelling would split them into two groups.
    ''' </summary>
    <System.ComponentModel.Category("Main_DocumentPosition")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte Beleg-Position - Reklamation einsehen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_DocumentPosition_ClaimEdit As Text
        Get
            Return _mnu_Main_DocumentPosition_ClaimEdit
        End Get
        Set(value As Text)
            _mnu_Main_DocumentPosition_ClaimEdit = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for marking the selected document as printed. It pairs with the _False property
    ''' below, but the two use independent fields, so setting or clearing one leaves the other as it
    ''' was.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Als gedruckt kennzeichnen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_SetInprintDate_True As Text
        Get
            Return _mnu_Main_Document_SetInprintDate_True
        End Get
        Set(value As Text)
            _mnu_Main_Document_SetInprintDate_True = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the opposite action, marking the document as not printed. Assigning Nothing here
    ''' does not affect the "printed" caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Als nicht gedruckt kennzeichnen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_SetInprintDate_False As Text
        Get
            Return _mnu_Main_Document_SetInprintDate_False
        End Get
        Set(value As Text)
            _mnu_Main_Document_SetInprintDate_False = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the menu entry that shows the ticket of the selected document. It is stored and
    ''' returned unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Ticket anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ShowTicket As Text
        Get
            Return _mnu_Main_Document_ShowTicket
        End Get
        Set(value As Text)
            _mnu_Main_Document_ShowTicket = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for releasing a credit note for payout. The ReleaseTakingBack property below holds
    ''' the text for undoing that release; both are plain independent fields.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Gutschrift zur Auszahlung freigeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Release As Text
        Get
            Return _mnu_Main_Document_Release
        End Get
        Set(value As Text)
            _mnu_Main_Document_Release = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for withdrawing a credit-note release. It pairs with the Release caption above and,
    ''' like it, is overwritten even by Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Freigabe der Gutschrift zurücknehmen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ReleaseTakingBack As Text
        Get
            Return _mnu_Main_Document_ReleaseTakingBack
        End Get
        Set(value As Text)
            _mnu_Main_Document_ReleaseTakingBack = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for earmarking a credit-note payout for SEPA. Its reversal text is stored in
    ''' ReserveTakingBack.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Gutschrift zur Auszahlung (SEPA) vormerken' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Reserve As Text
        Get
            Return _mnu_Main_Document_Reserve
        End Get
        Set(value As Text)
            _mnu_Main_Document_Reserve = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for withdrawing a SEPA payment earmark. It is the counterpart of the Reserve caption
    ''' above and is stored independently of it.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählten Beleg - Vormerkung der Zahlung (SEPA) zurücknehmen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ReserveTakingBack As Text
        Get
            Return _mnu_Main_Document_ReserveTakingBack
        End Get
        Set(value As Text)
            _mnu_Main_Document_ReserveTakingBack = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for transferring content into the document that is currently open.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in geöffneten Beleg' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_TransferGeneral As Text
        Get
            Return _mnu_Main_Document_TransferGeneral
        End Get
        Set(value As Text)
            _mnu_Main_Document_TransferGeneral = value
        End Set
    End Property

    ''' <summary>
    ''' First of four captions for moving a position: to the first position, up, down, and to the
    ''' last position. Each has its own field, so one can be relabelled without touching the rest.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - zur ersten Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_Top As Text
        Get
            Return _mnu_Main_Document_Position_Top
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_Top = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for moving the current position up by one step, between the "to first" and "down"
    ''' entries of the same group.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - nach oben verschieben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_Up As Text
        Get
            Return _mnu_Main_Document_Position_Up
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_Up = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for moving the current position down by one step.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - nach unten verschieben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_Down As Text
        Get
            Return _mnu_Main_Document_Position_Down
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_Down = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for moving to the last position, which closes the set of four move captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - zur letzten Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_Bottom As Text
        Get
            Return _mnu_Main_Document_Position_Bottom
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_Bottom = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the menu entry that deletes a position.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - löschen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_Delete As Text
        Get
            Return _mnu_Main_Document_Position_Delete
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for renumbering the positions. The next two properties cover setting a single
    ''' position number by hand.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Positions-Nummern neu vergeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_Reorder As Text
        Get
            Return _mnu_Main_Document_Position_Reorder
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_Reorder = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for manually assigning a new number to one position. The following property holds
    ''' the same kind of text for a position that was taken over from another document.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Einzelne Positions-Nummer manuell neu vergeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_SetPositionNumber As Text
        Get
            Return _mnu_Main_Document_Position_SetPositionNumber
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_SetPositionNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for manually renumbering a single taken-over position. It is kept separate from the
    ''' plain single-number caption, so the two menus can carry different texts.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Einzelne Übernommene Positions-Nummer manuell neu vergeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_SetTakenPositionNumber As Text
        Get
            Return _mnu_Main_Document_Position_SetTakenPositionNumber
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_SetTakenPositionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for turning a contingency position into a normal one. The property below holds the
    ''' text for the reverse change.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Eventual-Position' in 'Normal-Position' ändern' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_ChangePositionCharacter_ToPosition As Text
        Get
            Return _mnu_Main_Document_Position_ChangePositionCharacter_ToPosition
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_ChangePositionCharacter_ToPosition = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for turning a normal position into a contingency position. Its field is independent
    ''' of the reverse caption above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Normal-Position' in 'Eventual-Position' ändern' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_ChangePositionCharacter_ToContingencyItem As Text
        Get
            Return _mnu_Main_Document_Position_ChangePositionCharacter_ToContingencyItem
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_ChangePositionCharacter_ToContingencyItem = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for showing the serial numbers of a position. The Edit variant below is stored
    ''' separately, so view and edit entries can be labelled differently.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Seriennummern anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_ShowSerialNumber As Text
        Get
            Return _mnu_Main_Document_Position_ShowSerialNumber
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_ShowSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for editing the serial numbers of a position.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Seriennummern bearbeiten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_EditSerialNumber As Text
        Get
            Return _mnu_Main_Document_Position_EditSerialNumber
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_EditSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for printing a serial-number label. The article-label caption below follows the same
    ''' plain get and set pattern.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Seriennummer-Etikett drucken' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_PrintSerialNumberLabel As Text
        Get
            Return _mnu_Main_Document_Position_PrintSerialNumberLabel
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_PrintSerialNumberLabel = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for printing an article label for a position.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Artikel-Etikett drucken' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Position_PrintArticleLabel As Text
        Get
            Return _mnu_Main_Document_Position_PrintArticleLabel
        End Get
        Set(value As Text)
            _mnu_Main_Document_Position_PrintArticleLabel = value
        End Set
    End Property

    ''' <summary>
    ''' First of the checkbox captions, marked by the chk prefix: automatic transfer into a delivery
    ''' note. The bill and booking checkboxes below follow the same pattern.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Automatische Übernahme in Lieferschein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_LinkDelivery As Text
        Get
            Return _chk_Main_Document_LinkDelivery
        End Get
        Set(value As Text)
            _chk_Main_Document_LinkDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' Checkbox caption for automatic transfer into an invoice.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Automatische Übernahme in Rechnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_LinkBill As Text
        Get
            Return _chk_Main_Document_LinkBill
        End Get
        Set(value As Text)
            _chk_Main_Document_LinkBill = value
        End Set
    End Property

    ''' <summary>
    ''' Checkbox caption for automatic transfer into an order.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Automatische Übernahme in Bestellung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_LinkBooking As Text
        Get
            Return _chk_Main_Document_LinkBooking
        End Get
        Set(value As Text)
            _chk_Main_Document_LinkBooking = value
        End Set
    End Property

    ''' <summary>
    ''' Checkbox caption that the description ties to hiding SET sub-articles in the list. The
    ''' getter returns exactly what was last assigned.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - SET-Unterartikel in Liste ausblenden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_ShowNoneSetSubArticle As Text
        Get
            Return _chk_Main_Document_ShowNoneSetSubArticle
        End Get
        Set(value As Text)
            _chk_Main_Document_ShowNoneSetSubArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the automatic invoice-creation form. It is typed String rather than Text, so
    ''' callers receive the plain string value.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Beleg - Automatische Rechnungserstellung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_Main_Document_ControlBilling As String
        Get
            Return _frm_Main_Document_ControlBilling
        End Get
        Set(value As String)
            _frm_Main_Document_ControlBilling = value
        End Set
    End Property

    ''' <summary>
    ''' The only property in this class under the "CommunicationGroup" category, so a property grid
    ''' shows it apart from the document captions. It holds the text shown when authorization is
    ''' missing.
    ''' </summary>
    <System.ComponentModel.Category("CommunicationGroup")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Keine Berechtigung' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Main_Document_NoAuthorization As String
        Get
            Return _def_Main_Document_NoAuthorization
        End Get
        Set(value As String)
            _def_Main_Document_NoAuthorization = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the Start button for automatic booking of outgoing payments, typed TextType
    ''' rather than Text. Its setter rejects Nothing, as described on the setter line.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Buchung von Zahlungsausgängen - Start' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_ControlOutgoingPayments_Start As TextType
        Get
            Return _btn_Main_Document_ControlOutgoingPayments_Start
        End Get
        Set(value As TextType)
            ' Nothing is ignored rather than stored. If the caption was set to value A and Nothing
            ' is assigned later, the getter still returns A. Before any non-Nothing assignment,
            ' the getter returns whatever the field started with.
            If value IsNot Nothing Then _btn_Main_Document_ControlOutgoingPayments_Start = value
        End Set
    End Property
    ''' <summary>
    ''' Caption of the End/Cancel button for the same outgoing-payment booking run. It uses the same
    ''' Nothing guard as the Start caption, so neither caption can be cleared through its setter.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Buchung von Zahlungsausgängen - Ende/Abbruch' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_ControlOutgoingPayments_End As TextType
        Get
            Return _btn_Main_Document_ControlOutgoingPayments_End
        End Get
        Set(value As TextType)
            ' Same guard as the Start button: assigning Nothing keeps the existing caption.
            If value IsNot Nothing Then _btn_Main_Document_ControlOutgoingPayments_End = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label text for commercial-agency outgoing payments. The headline properties carry
    ''' no DesignerSerializationVisibility attribute, so the designer keeps its default handling and
    ''' stores the string value itself. Their backing fields end in _Private instead of starting
    ''' with an underscore.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Zahlungsausgang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_OutgoingPayments_1Normal As String
        Get
            Return LabelHeadline_MainDocument_CommercialAgency_OutgoingPayments_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_CommercialAgency_OutgoingPayments_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip text for the same headline. Each headline has a _1Normal caption and a matching
    ''' _3ToolTipNormal tooltip in separate fields, so one can be set without the other.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Zahlungsausgang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_OutgoingPayments_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_CommercialAgency_OutgoingPayments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_CommercialAgency_OutgoingPayments_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Headline text for the list of commercial-agency outgoing payments that have been created.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Angelegte Zahlungsausgänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_OutgoingPaymentsRegister_1Normal As String
        Get
            Return LabelHeadline_MainDocument_CommercialAgency_OutgoingPaymentsRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_CommercialAgency_OutgoingPaymentsRegister_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for that list headline. It is stored apart from the headline text.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Angelegte Zahlungsausgänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_OutgoingPaymentsRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_CommercialAgency_OutgoingPaymentsRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_CommercialAgency_OutgoingPaymentsRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline text for billing outgoing payments. It mirrors the commercial-agency headline but
    ''' uses its own field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Zahlungsausgang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_OutgoingPayments_1Normal As String
        Get
            Return LabelHeadline_MainDocument_Billing_OutgoingPayments_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_Billing_OutgoingPayments_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the billing outgoing-payment headline.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Zahlungsausgang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_OutgoingPayments_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_Billing_OutgoingPayments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_Billing_OutgoingPayments_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Headline text for the list of billing outgoing payments that have been created.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Angelegte Zahlungsausgänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_OutgoingPaymentsRegister_1Normal As String
        Get
            Return LabelHeadline_MainDocument_Billing_OutgoingPaymentsRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_Billing_OutgoingPaymentsRegister_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for that billing list headline. Assigning Nothing clears it, because this setter has
    ''' no guard.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Angelegte Zahlungsausgänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_OutgoingPaymentsRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_Billing_OutgoingPaymentsRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_Billing_OutgoingPaymentsRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline text whose description refers to automatic invoice creation from contract data. It
    ''' is stored unchanged like the other headlines.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Automatische Rechnungserstellung aus VertragsDaten' an.")>
    Public Overridable Property LabelHeadline_MainDocument_ControlOutgoingPayments_1Normal As String
        Get
            Return LabelHeadline_MainDocument_ControlOutgoingPayments_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_ControlOutgoingPayments_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for that headline. It pairs with the _1Normal caption above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Automatische Rechnungserstellung aus VertragsDaten' an.")>
    Public Overridable Property LabelHeadline_MainDocument_ControlOutgoingPayments_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_ControlOutgoingPayments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MainDocument_ControlOutgoingPayments_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Date label caption for outgoing payments. Unlike the other Text-typed captions in this
    ''' class, its setter ignores Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_Date As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_Date
        End Get
        Set(value As Text)
            ' Assigning Nothing leaves the previous date caption in place. A later non-Nothing
            ' value still replaces it.
            If value IsNot Nothing Then _lbl_Main_Document_OutgoingPayments_Date = value
        End Set
    End Property

#End Region

End Class
