' Holds the captions and messages for the document-note, payment-state, document-type and event
' screens in one part of the partial LanguageOptions class. Each value is an overridable property
' over a private backing field. The System.ComponentModel attributes group the properties by
' Category and attach a German Description, so a property grid lists them per screen with help
' text for whoever edits the wording. Text-typed properties are marked for content serialization,
' so the designer writes out the members of the held Text object rather than building a new one.
' Most Event setters ignore Nothing, but every setter in the other three regions, and a few Event
' ones, store it. Label_From and Label_To also fulfil iLanguage_KanBan, so KanBan consumers and
' LanguageOptions callers share the same start and end captions.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "DocumentNote-Text"
    ''' <summary>
    ''' Headline caption of the document-note screen. No setter in this region checks its argument,
    ''' so assigning Nothing replaces the caption and every later read returns Nothing.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentNote_Headline As Text
        Get
            ' Returns the stored Text instance itself. Text must be a reference type, since the
            ' Event setters compare it with IsNot Nothing. A change made through the returned
            ' object is therefore seen by every other holder of that same instance.
            Return _lbl_DocumentNote_Headline
        End Get
        Set(value As Text)
            _lbl_DocumentNote_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline placed above the document-note listing. Like the other headlines, it is typed as
    ''' Text so that the Content serialization setting applies to the object's members.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift der Auflistung' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentNote_Headline_Register As Text
        Get
            Return _lbl_DocumentNote_Headline_Register
        End Get
        Set(value As Text)
            _lbl_DocumentNote_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the document-note search view. The getter and setter only pass the reference
    ''' through, without any validation or formatting.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift der Auflistung' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentNote_Headline_Search As Text
        Get
            Return _lbl_DocumentNote_Headline_Search
        End Get
        Set(value As Text)
            _lbl_DocumentNote_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the document-note selection view. Assigning one Text instance to several
    ''' headline properties makes them share it, because only the reference is stored.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift der Auflistung' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentNote_Headline_Selection As Text
        Get
            Return _lbl_DocumentNote_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_DocumentNote_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the label that names the matchcode field. The text box caption for the same field
    ''' is kept separately in txt_DocumentNote_Matchcode below, so the two can be worded
    ''' differently.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Matchcode' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentNote_Matchcode As Text
        Get
            Return _lbl_DocumentNote_Matchcode
        End Get
        Set(value As Text)
            _lbl_DocumentNote_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Caption tied to the matchcode text box itself, as distinct from its label. It is stored and
    ''' returned unchanged.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Merkmal - Matchcode' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DocumentNote_Matchcode As Text
        Get
            Return _txt_DocumentNote_Matchcode
        End Get
        Set(value As Text)
            _txt_DocumentNote_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the document-note list view as a whole. The column and item texts that follow are
    ''' plain Strings rather than Text objects.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Beleg-Merkmal - Auflistung' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_DocumentNote As Text
        Get
            Return _lsv_DocumentNote
        End Get
        Set(value As Text)
            _lsv_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Header text of the matchcode column in the list view. This property is a plain String, but
    ''' it still carries the Content serialization attribute used on the Text properties.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Merkmal - Matchcode' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DocumentNote_Matchcode As String
        Get
            Return _lsv_clm_DocumentNote_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_DocumentNote_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the special list entry meaning valid without any document notes. It is stored
    ''' exactly as assigned, and Nothing is accepted.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg-Merkmal - ohne Beleg-Merkmale gültig' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DocumentNote_Valid_WithoutDocumentNotes As String
        Get
            Return _lsv_itm_DocumentNote_Valid_WithoutDocumentNotes
        End Get
        Set(value As String)
            _lsv_itm_DocumentNote_Valid_WithoutDocumentNotes = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the special list entry meaning valid for all document notes. It works as a
    ''' pass-through to its backing field, like its neighbours.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg-Merkmal - bei allen Beleg-Merkmalen gültig' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DocumentNote_Valid_ForAllDocumentNotes As String
        Get
            Return _lsv_itm_DocumentNote_Valid_ForAllDocumentNotes
        End Get
        Set(value As String)
            _lsv_itm_DocumentNote_Valid_ForAllDocumentNotes = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the list entry meaning that no further choice is possible. It is a plain String
    ''' with no checks in either accessor.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg-Merkmal - keine weitere Auswahl möglich' ein."),
    System.ComponentModel.Category("DocumentNote"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DocumentNote_NoFurtherChoice As String
        Get
            Return _lsv_itm_DocumentNote_NoFurtherChoice
        End Get
        Set(value As String)
            _lsv_itm_DocumentNote_NoFurtherChoice = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation text for deleting a document note. The string is stored as typed, so the
    ''' #return# placeholder named in the Description still arrives unreplaced at whatever code
    ''' formats the message.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Merkmal - Löschen' ein." & vbCrLf &
        "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.Category("DocumentNote"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DocumentNote_Delete As String
        Get
            Return _msg_DocumentNote_Delete
        End Get
        Set(value As String)
            _msg_DocumentNote_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a note that has already been deleted. Its Description names three placeholders:
    ''' #return#, #Zeit# and #Benutzer#. A value such as "Deleted#return#at #Zeit# by #Benutzer#" is
    ''' returned with all three tokens intact, because this property substitutes nothing.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Merkmal - Bereits Gelöscht' ein." & vbCrLf &
        "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    System.ComponentModel.Category("DocumentNote"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DocumentNote_Killed As String
        Get
            Return _msg_DocumentNote_Killed
        End Get
        Set(value As String)
            _msg_DocumentNote_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a note that already exists. As with the other messages in this region, #return#
    ''' stays literal in the stored String.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Merkmal - Bereits Vorhanden' ein." & vbCrLf &
        "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.Category("DocumentNote"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DocumentNote_DoubleRecord As String
        Get
            Return _msg_DocumentNote_DoubleRecord
        End Get
        Set(value As String)
            _msg_DocumentNote_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "DocumentPayedState-Text"

    ''' <summary>
    ''' Headline of the payment-state selection box. It is a Text property with Content
    ''' serialization, in the same pattern as the document-note headlines.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlungsstatus - Auswahlbox - Überschrift' ein."),
    System.ComponentModel.Category("DocumentPayedState"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentPayedStateSource_Selection_Headline As Text
        Get
            Return _lbl_DocumentPayedStateSource_Selection_Headline
        End Get
        Set(value As Text)
            _lbl_DocumentPayedStateSource_Selection_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the paid state. Unlike most properties here, it has no
    ''' DesignerSerializationVisibility attribute, so it gets the default Visible setting and the
    ''' designer serializes the string value itself.
    ''' </summary>
    <System.ComponentModel.Category("DocumentPayedState"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Bezahlt' an.")>
    Public Overridable Property ListViewItem_DocumentPayedState_DocumentPayed_1Normal As String
        Get
            Return _ListViewItem_DocumentPayedState_DocumentPayed_1Normal
        End Get
        Set(value As String)
            _ListViewItem_DocumentPayedState_DocumentPayed_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the unpaid state. Compared with the paid entry, the name lacks the underscore
    ''' between DocumentPayedState and Document; callers must use the exact spelling.
    ''' </summary>
    <System.ComponentModel.Category("DocumentPayedState"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Unbezahlt' an.")>
    Public Overridable Property ListViewItem_DocumentPayedStateDocumentUnpayed_1Normal As String
        Get
            Return _ListViewItem_DocumentPayedStateDocumentUnpayed_1Normal
        End Get
        Set(value As String)
            _ListViewItem_DocumentPayedStateDocumentUnpayed_1Normal = value
        End Set
    End Property
#End Region

#Region "DocumentType-Text"

    ''' <summary>
    ''' Headline of the document-type selection box. The item texts that follow are plain Strings
    ''' with no serialization attribute.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Art - Auswahlbox - Überschrift' ein."),
    System.ComponentModel.Category("DocumentType"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentType_Selection_Headline As Text
        Get
            Return _lbl_DocumentType_Selection_Headline
        End Get
        Set(value As Text)
            _lbl_DocumentType_Selection_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the request document type. From here to the end of the region, the backing
    ''' fields carry a _Private suffix instead of the leading underscore used elsewhere in this
    ''' class.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Anfrage' an.")>
    Public Overridable Property ListViewItem_DocumentTypeRequest_1Normal As String
        Get
            ' Reads ListViewItem_DocumentTypeRequest_1Normal_Private directly. Overriding this
            ' getter in a subclass does not change what the field holds.
            Return ListViewItem_DocumentTypeRequest_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeRequest_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the offer document type. It is a pass-through String property, and Nothing is
    ''' stored if assigned.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Angebot' an.")>
    Public Overridable Property ListViewItem_DocumentTypeOffering_1Normal As String
        Get
            Return ListViewItem_DocumentTypeOffering_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeOffering_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the order document type. ByVal in the setter matches the default passing mode,
    ''' so it behaves exactly like the unmarked setters above.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Auftrag' an.")>
    Public Overridable Property ListViewItem_DocumentTypeOrder_1Normal As String
        Get
            Return ListViewItem_DocumentTypeOrder_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeOrder_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the delivery-note document type. It has no validation.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Lieferschein' an.")>
    Public Overridable Property ListViewItem_DocumentTypeDelivery_1Normal As String
        Get
            Return ListViewItem_DocumentTypeDelivery_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeDelivery_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the bill document type. It is kept apart from the on-account bill below, so
    ''' the two types can carry different wording.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Rechnung' an.")>
    Public Overridable Property ListViewItem_DocumentTypeBill_1Normal As String
        Get
            Return ListViewItem_DocumentTypeBill_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeBill_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the on-account bill document type. The _Private backing field is read and
    ''' written directly.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art A-Konto Rechnung' an.")>
    Public Overridable Property ListViewItem_DocumentTypeAAccountBill_1Normal As String
        Get
            Return ListViewItem_DocumentTypeAAccountBill_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeAAccountBill_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the credit-note document type. It is a plain pass-through.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Gutschrift' an.")>
    Public Overridable Property ListViewItem_DocumentTypeCredit_1Normal As String
        Get
            Return ListViewItem_DocumentTypeCredit_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeCredit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the purchase-order document type. Whatever String is assigned is returned
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Bestellung' an.")>
    Public Overridable Property ListViewItem_DocumentTypeBooking_1Normal As String
        Get
            Return ListViewItem_DocumentTypeBooking_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeBooking_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Item text for the cash-receipt document type. It is the last document-type entry and follows
    ''' the same _Private field pattern.
    ''' </summary>
    <System.ComponentModel.Category("DocumentType"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Beleg-Art Kassenbeleg' an.")>
    Public Overridable Property ListViewItem_DocumentTypeCash_1Normal As String
        Get
            Return ListViewItem_DocumentTypeCash_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_DocumentTypeCash_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Event-Text"
    ''' <summary>
    ''' Textlabel für eine Ereignis-Art
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Suche - Betreff (Titel)' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Search_Match As Text
        Get
            ' Returns the caption for the event search on subject or title. The getter has the
            ' same shape as every other getter here.
            Return _lbl_Event_Search_Match
        End Get
        Set(ByVal value As Text)
            ' Unlike most Event setters below, this one has no Nothing check, so assigning Nothing
            ' clears the search caption.
            _lbl_Event_Search_Match = value
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für eine Ereignis-Art
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Ereignis-Art' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_EventType As Text
        Get
            ' Returns whatever was last stored by a non-Nothing assignment.
            Return _lbl_Event_EventType
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored and the previous caption stays. For example, with a Text holding
            ' "Ereignis-Art" stored, assigning Nothing and then reading returns that same Text.
            ' The same guard repeats in the setters that follow.
            If value IsNot Nothing Then
                _lbl_Event_EventType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für eine Adresse für einen Kontakt(Person), einen Kunden (Kontakt)
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Adresse' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Address As Text
        Get
            ' Caption for the address linked to an event. The getter can still return Nothing if
            ' no non-Nothing value was ever assigned.
            Return _lbl_Event_Address
        End Get
        Set(ByVal value As Text)
            ' Skips Nothing so that an existing address caption cannot be cleared by assignment.
            If value IsNot Nothing Then
                _lbl_Event_Address = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für Start-Datum und Zeit eines Ereignisses
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Start' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_From As Text Implements iLanguage_KanBan.Label_From
        Get
            ' Label_From is backed by _lbl_Event_Start, so the property name and the field name
            ' differ. Reads through iLanguage_KanBan.Label_From and reads through this class reach
            ' the same field.
            Return _lbl_Event_Start
        End Get
        Set(ByVal value As Text)
            ' The guard also applies to assignments made through the iLanguage_KanBan interface,
            ' because both paths run this one setter.
            If value IsNot Nothing Then
                _lbl_Event_Start = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für Ende-Datum und Zeit eines Ereignisses
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Ende' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_To As Text Implements iLanguage_KanBan.Label_To
        Get
            ' Label_To is backed by _lbl_Event_End and satisfies iLanguage_KanBan.Label_To.
            ' Renaming the field or the property affects both the interface and the class view.
            Return _lbl_Event_End
        End Get
        Set(ByVal value As Text)
            ' Nothing leaves the end caption unchanged, in the same way as for Label_From.
            If value IsNot Nothing Then
                _lbl_Event_End = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für den einem Ereignis entstandenen finanziellen Kosten.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Finanziellen Aufwand' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Cost As Text
        Get
            ' Caption for the money spent on an event. The label and the text box for the time
            ' spent are separate properties further down.
            Return _lbl_Event_Cost
        End Get
        Set(ByVal value As Text)
            ' Ignores Nothing, so only a real Text instance can replace the cost caption.
            If value IsNot Nothing Then
                _lbl_Event_Cost = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für den einem Ereignis entstandenen zeitlichen Kosten.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Zeitlicher Aufwand' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_ExpenditureOfTime As Text
        Get
            ' Caption for the time spent on an event. Paired with txt_Event_ExpenditureOfTime for
            ' the matching text box.
            Return _lbl_Event_ExpenditureOfTime
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_ExpenditureOfTime = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für den Titel eines Ereignisses.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Titel' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Title As Text
        Get
            ' Caption of the event title label. It is distinct from txt_Event_Title, which holds
            ' the text box caption.
            Return _lbl_Event_Title
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_Title = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für die Kommunikations-Art eines Ereignisses.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Gesprächs-Art' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_ComType As Text
        Get
            ' Caption for the kind of communication. The two radio-button captions near the end of
            ' the region cover the inbound and outbound phone choices.
            Return _lbl_Event_ComType
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_ComType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Textlabel für die Kommunikations-VerbindungsDaten eines Ereignisses.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - VerbindungsDaten' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_ComHookup As Text
        Get
            ' Caption for the connection data of an event. The matching text box caption is
            ' txt_Event_ComHookup.
            Return _lbl_Event_ComHookup
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_ComHookup = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Label 
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Ereignis-Text' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Text As Text
        Get
            ' Caption for the free event text. Guarded against Nothing, like its neighbours.
            Return _lbl_Event_Text
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_Text = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Lieferant' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Distributor As Text
        Get
            ' Caption naming the supplier linked to an event. Assigning Nothing keeps the old
            ' value.
            Return _lbl_Event_Distributor
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_Distributor = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Vertreter' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Agent As Text
        Get
            ' Caption naming the representative linked to an event. It uses the same guarded
            ' setter.
            Return _lbl_Event_Agent
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_Agent = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Partner' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_ContactPerson As Text
        Get
            ' The property is named ContactPerson, but its Description calls it Partner. The code
            ' uses only the property name.
            Return _lbl_Event_ContactPerson
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_ContactPerson = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Projekt' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Project As Text
        Get
            ' Caption for the project linked to an event. Its setter ignores Nothing.
            Return _lbl_Event_Project
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_Project = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis - Objekt' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Event_Object As Text
        Get
            ' Caption for the object linked to an event. It follows the same pattern.
            Return _lbl_Event_Object
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _lbl_Event_Object = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Start of the text box captions, as distinct from the label captions above. Each one keeps
    ''' the non-Nothing guard.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Ereignis-Art' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_EventType As Text
        Get
            Return _txt_Event_EventType
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_EventType = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Dem Ereignis hinterlegte Adresse' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_Address As Text
        Get
            ' Caption of the text box showing the address stored with the event.
            Return _txt_Event_Address
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_Address = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Startdatum' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_StartDate As Text
        Get
            ' Start date and start time have separate captions here, while the label side uses the
            ' single Label_From for the start.
            Return _txt_Event_StartDate
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_StartDate = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Startzeit' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_StartTime As Text
        Get
            ' Caption for the start-time text box. It is read without any transformation.
            Return _txt_Event_StartTime
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_StartTime = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Enddatum' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_EndDate As Text
        Get
            ' Caption for the end-date text box. It pairs with txt_Event_EndTime, while the label
            ' side uses Label_To.
            Return _txt_Event_EndDate
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_EndDate = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Endzeit' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_EndTime As Text
        Get
            ' Caption for the end-time text box.
            Return _txt_Event_EndTime
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_EndTime = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Finanzieller Aufwand' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_Cost As Text
        Get
            ' Caption for the cost text box. It is paired with lbl_Event_Cost.
            Return _txt_Event_Cost
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_Cost = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Zeitlicher Aufwand' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_ExpenditureOfTime As Text
        Get
            ' Caption for the time-spent text box. It is paired with lbl_Event_ExpenditureOfTime.
            Return _txt_Event_ExpenditureOfTime
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_ExpenditureOfTime = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Titel' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_Title As Text
        Get
            ' Caption for the title text box.
            Return _txt_Event_Title
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_Title = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - VerbindungsDaten' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_ComHookup As Text
        Get
            ' Caption for the connection-data text box.
            Return _txt_Event_ComHookup
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_ComHookup = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis - Text' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Event_Text As Text
        Get
            ' Caption for the event text box. It is the last guarded setter in this region.
            Return _txt_Event_Text
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                _txt_Event_Text = value
            End If
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ereignis - Kommunikations-Art - Telefon - Inbound' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Event_ComType_PhoneInbound As Text
        Get
            ' Caption of the inbound-phone radio button. Neither radio-button setter checks for
            ' Nothing, so either caption can be cleared by assignment.
            Return _rad_Event_ComType_PhoneInbound
        End Get
        Set(ByVal value As Text)
            _rad_Event_ComType_PhoneInbound = value
        End Set
    End Property

    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ereignis - Kommunikations-Art - Telefon - Outbound' ein."),
    System.ComponentModel.Category("Event"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Event_ComType_PhoneOutbound As Text
        Get
            ' Caption of the outbound-phone radio button. It is stored as a Text reference with
            ' Content serialization.
            Return _rad_Event_ComType_PhoneOutbound
        End Get
        Set(ByVal value As Text)
            _rad_Event_ComType_PhoneOutbound = value
        End Set
    End Property

    <System.ComponentModel.Category("Event"), System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Kommentar(en) ein.")>
    Public Overridable Property Message_EventDelete As String
        Get
            ' Returns the delete-confirmation message from a _Private field. It is a plain String
            ' with no serialization attribute and no Nothing check, so any assigned value, Nothing
            ' included, is returned as is.
            Return Message_EventDelete_Private
        End Get
        Set(ByVal value As String)
            Message_EventDelete_Private = value
        End Set
    End Property

#End Region

End Class
