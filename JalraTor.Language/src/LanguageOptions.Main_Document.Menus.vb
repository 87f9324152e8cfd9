' Holds the menu captions for the Main_Document area as Text-typed properties on a serializable
' partial options class that also implements iLanguage_KanBan. Each property is a plain get/set
' wrapper over its own underscore-prefixed field, so a caption is whatever was last assigned, with
' no checks, defaults or events applied here. The Category, Description and
' DesignerSerializationVisibility attributes let a PropertyGrid list every caption under one
' Main_Document group with German help text, and let the designer write out the contents of each
' Text value. Because the class is marked Serializable, field-based serializers such as
' BinaryFormatter store the fields behind these properties together with the rest of the instance.
<Serializable>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Document"

#Region "Base"

#Region "Options"

    ''' <summary>
    ''' Caption for the copy of the second dunning notice ('Beleg - 2. Mahnung (Kopie)'). Category
    ''' puts it in the Main_Document group of a PropertyGrid, Description supplies the help line
    ''' shown under the grid, and Content visibility makes the designer serialize the members of the
    ''' Text value rather than the property as a single value. The same three attributes repeat on
    ''' every property below and should stay identical so that all captions land in one group.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 2. Mahnung (Kopie)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Dunning2Copy As Text
        Get
            ' Returns the field exactly as stored; if nothing was ever assigned, this is the
            ' field's default value, so code that builds a menu from it must cope with that.
            Return Me._mnu_Main_Document_Dunning2Copy
        End Get
        Set(value As Text)
            ' Stores the value with no validation and raises nothing, so a menu already built from
            ' the old caption changes only if the caller rebuilds or refreshes it.
            Me._mnu_Main_Document_Dunning2Copy = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the third dunning notice ('Beleg - 3. Mahnung'), the original as opposed to the
    ''' copy that follows; both are independent fields, so changing one leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 3. Mahnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Dunning3 As Text
        Get
            Return Me._mnu_Main_Document_Dunning3
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning3 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the copy of the third dunning notice; together with the second-notice copy above
    ''' it forms the 'Kopie' variants, each stored separately.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 3. Mahnung (Kopie)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Dunning3Copy As Text
        Get
            Return Me._mnu_Main_Document_Dunning3Copy
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning3Copy = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for opening a document ('Beleg - Aufrufen'); it pairs with ShowExtern below, which
    ''' the description marks as opening separately ('Separat Aufrufen').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Aufrufen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Show As Text
        Get
            Return Me._mnu_Main_Document_Show
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Show = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the separate-open variant of Show; the two captions are kept in different
    ''' fields, so a translation can word them differently.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Separat Aufrufen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ShowExtern As Text
        Get
            Return Me._mnu_Main_Document_ShowExtern
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ShowExtern = value
        End Set
    End Property

    ''' <summary>
    ''' First of four captions that combine two choices: normal open or separate open, and invoice
    ''' placed first ('Erstplatzierung') or last ('Letztplatzierung'). This one is normal open with
    ''' the invoice placed first.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Aufrufen - Rechnung Erstplatzierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Model_Show_BillFirst As Text
        Get
            ' Plain pass-through; no fallback to mnu_Main_Document_Show is applied when this
            ' caption is empty or unset.
            Return Me._mnu_Main_Document_Model_Show_BillFirst
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Model_Show_BillFirst = value
        End Set
    End Property

    ''' <summary>
    ''' Normal open with the invoice placed last; the counterpart of BillFirst above in the four-way
    ''' combination.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Aufrufen - Rechnung Letztplatzierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Model_Show_BillLast As Text
        Get
            Return Me._mnu_Main_Document_Model_Show_BillLast
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Model_Show_BillLast = value
        End Set
    End Property

    ''' <summary>
    ''' Separate open with the invoice placed first; it completes the 'Separat Aufrufen' half of the
    ''' four-way combination together with the next property.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Separat Aufrufen - Rechnung Erstplatzierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Model_ShowExtern_BillFirst As Text
        Get
            Return Me._mnu_Main_Document_Model_ShowExtern_BillFirst
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Model_ShowExtern_BillFirst = value
        End Set
    End Property

    ''' <summary>
    ''' Separate open with the invoice placed last, the fourth of the combined captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Separat Aufrufen - Rechnung Letztplatzierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Model_ShowExtern_BillLast As Text
        Get
            Return Me._mnu_Main_Document_Model_ShowExtern_BillLast
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Model_ShowExtern_BillLast = value
        End Set
    End Property

    ''' <summary>
    ''' First of four model-placement captions ('Modell platzieren'). This plain variant, per its
    ''' description, stores the invoice ('Rechnung hinterlegen'); the others add 'direkt ... mit
    ''' heutigem Datum', 'separat', or both.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Modell platzieren (Rechnung hinterlegen)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ModelPlaced As Text
        Get
            Return Me._mnu_Main_Document_ModelPlaced
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ModelPlaced = value
        End Set
    End Property

    ''' <summary>
    ''' Direct variant of model placement, whose description says the invoice is stored directly
    ''' with today's date; the date itself is not part of this caption and is not inserted here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Modell platzieren (Rechnung direkt hinterlegen mit heutigem Datum)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ModelPlacedDirect As Text
        Get
            Return Me._mnu_Main_Document_ModelPlacedDirect
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ModelPlacedDirect = value
        End Set
    End Property

    ''' <summary>
    ''' Separate variant of model placement ('Rechnung separat hinterlegen'), matching the
    ''' separate-open pattern used by ShowExtern.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Modell platzieren (Rechnung separat hinterlegen)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ModelPlacedExtern As Text
        Get
            Return Me._mnu_Main_Document_ModelPlacedExtern
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ModelPlacedExtern = value
        End Set
    End Property

    ''' <summary>
    ''' Combines the separate and direct variants: invoice stored separately and directly with
    ''' today's date. With the three above it covers every pairing of separate/not separate and
    ''' direct/not direct.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Modell platzieren (Rechnung separat direkt hinterlegen mit heutigem Datum)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ModelPlacedExternDirect As Text
        Get
            Return Me._mnu_Main_Document_ModelPlacedExternDirect
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ModelPlacedExternDirect = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for deleting documents; the description writes 'Beleg(e)', so the wording should
    ''' read sensibly for one document or several.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg(e) - Löschen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Delete As Text
        Get
            Return Me._mnu_Main_Document_Delete
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' First of the entry captions ('Beleg - Eingabe - ...'), here for entering a quotation
    ''' ('Angebot'). Each document type that follows has its own field, so one wording can be
    ''' changed without touching the others.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Angebot' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Offering As Text
        Get
            Return Me._mnu_Main_Document_Offering
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Offering = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for an order ('Auftrag').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Auftrag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Order As Text
        Get
            Return Me._mnu_Main_Document_Order
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Order = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for a delivery note ('Lieferschein').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Lieferschein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Delivery As Text
        Get
            Return Me._mnu_Main_Document_Delivery
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Delivery = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for an invoice ('Rechnung'); the A-Konto invoice that follows is a separate
    ''' caption and does not reuse this one.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Rechnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Bill As Text
        Get
            Return Me._mnu_Main_Document_Bill
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Bill = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for an 'A-Konto Rechnung', kept apart from the ordinary invoice caption above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - A-Konto Rechnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_AAccountBill As Text
        Get
            Return Me._mnu_Main_Document_AAccountBill
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_AAccountBill = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for a credit note ('Gutschrift').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Gutschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Credit As Text
        Get
            Return Me._mnu_Main_Document_Credit
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Credit = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for a return ('Retoure').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Retoure' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Retoure As Text
        Get
            Return Me._mnu_Main_Document_Retoure
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Retoure = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for a request to the supplier ('Anfrage beim Lieferant'); this and the next
    ''' property are the supplier-side entries.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Anfrage beim Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Request As Text
        Get
            Return Me._mnu_Main_Document_Request
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Request = value
        End Set
    End Property

    ''' <summary>
    ''' Entry caption for an order placed with the supplier ('Bestellung beim Lieferant'), stored
    ''' under the Booking name.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Eingabe - Bestellung beim Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Booking As Text
        Get
            Return Me._mnu_Main_Document_Booking
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Booking = value
        End Set
    End Property

    ''' <summary>
    ''' First of the transfer captions with post-editing ('Übernahme in ... - mit Nachbearbeitung'),
    ''' here transferring into a request. Each target type has a matching 'Direkt' caption further
    ''' down with the Finish suffix, so a change to one wording usually calls for the same change in
    ''' its Finish partner.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Anfrage - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToRequest As Text
        Get
            ' Returns the stored caption unchanged; it is not derived from the Request entry
            ' caption above.
            Return Me._mnu_Main_Document_ToRequest
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToRequest = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer into a quotation with post-editing; its direct partner is ToOfferingFinish.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Angebot - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToOffering As Text
        Get
            Return Me._mnu_Main_Document_ToOffering
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOffering = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer into an order with post-editing; its direct partner is ToOrderFinish.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Auftrag - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToOrder As Text
        Get
            Return Me._mnu_Main_Document_ToOrder
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOrder = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer into a delivery note with post-editing; its direct partner is ToDeliveryFinish.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Lieferschein - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToDelivery As Text
        Get
            Return Me._mnu_Main_Document_ToDelivery
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer into an invoice with post-editing; its direct partner is ToBillFinish.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Rechnung - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToBill As Text
        Get
            Return Me._mnu_Main_Document_ToBill
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBill = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer caption for the A-Konto invoice, stored in its own field separate from ToBill.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Rechnung - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToAAccountBill As Text
        Get
            Return Me._mnu_Main_Document_ToAAccountBill
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToAAccountBill = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer into a credit note with post-editing; its direct partner is ToCreditFinish.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Gutschrift - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToCredit As Text
        Get
            Return Me._mnu_Main_Document_ToCredit
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToCredit = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer as a return with post-editing ('Übernahme als Retoure'); its direct partner is
    ''' ToRetoureFinish.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme als Retoure - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToRetoure As Text
        Get
            Return Me._mnu_Main_Document_ToRetoure
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToRetoure = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer into a supplier order with post-editing; its direct partner is ToBookingFinish.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Bestellung beim Lieferant - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToBooking As Text
        Get
            Return Me._mnu_Main_Document_ToBooking
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBooking = value
        End Set
    End Property

    ''' <summary>
    ''' First of the direct transfer captions ('- Direkt'), the Finish counterparts of the
    ''' post-editing captions above; this one transfers straight into a request.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Anfrage - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToRequestFinish As Text
        Get
            ' Pass-through getter; nothing links it to mnu_Main_Document_ToRequest, so the two
            ' captions can drift apart if only one is edited.
            Return Me._mnu_Main_Document_ToRequestFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToRequestFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer into a quotation, the partner of ToOffering.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Angebot - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToOfferingFinish As Text
        Get
            Return Me._mnu_Main_Document_ToOfferingFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOfferingFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer into an order, the partner of ToOrder.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Auftrag - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToOrderFinish As Text
        Get
            Return Me._mnu_Main_Document_ToOrderFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOrderFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer into a delivery note, the partner of ToDelivery.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Lieferschein - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToDeliveryFinish As Text
        Get
            Return Me._mnu_Main_Document_ToDeliveryFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToDeliveryFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer into an invoice, the partner of ToBill.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Rechnung - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToBillFinish As Text
        Get
            Return Me._mnu_Main_Document_ToBillFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBillFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer into a credit note, the partner of ToCredit.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Gutschrift - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToCreditFinish As Text
        Get
            Return Me._mnu_Main_Document_ToCreditFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToCreditFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer as a return, the partner of ToRetoure.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme als Retoure - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToRetoureFinish As Text
        Get
            Return Me._mnu_Main_Document_ToRetoureFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToRetoureFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer into a supplier order, the partner of ToBooking and the last of the Finish
    ''' series before the KanBan and commission captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Bestellung beim Lieferant - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToBookingFinish As Text
        Get
            Return Me._mnu_Main_Document_ToBookingFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBookingFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for creating a KanBan step ('KanBan - Step erzeugen'). The declaration has no
    ''' Implements clause, so this property is not bound to any iLanguage_KanBan member here even
    ''' though the class implements that interface.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - KanBan - Step erzeugen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_SetKanBanStep As Text
        Get
            Return Me._mnu_Main_Document_SetKanBanStep
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_SetKanBanStep = value
        End Set
    End Property

    ''' <summary>
    ''' Transfer into a commission settlement ('Provisionsabrechnung') with post-editing; it follows
    ''' the same pairing as the other transfers, with ToCommissionSettlementFinish as its direct
    ''' partner.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Provisionsabrechnung - mit Nachbearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToCommissionSettlement As Text
        Get
            Return Me._mnu_Main_Document_ToCommissionSettlement
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToCommissionSettlement = value
        End Set
    End Property

    ''' <summary>
    ''' Direct transfer into a commission settlement, the Finish partner of the property above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Provisionsabrechnung - Direkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_ToCommissionSettlementFinish As Text
        Get
            Return Me._mnu_Main_Document_ToCommissionSettlementFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToCommissionSettlementFinish = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for booking an incoming payment ('Zahlungseingang buchen').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Zahlungseingang buchen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_IncomingPayments As Text
        Get
            Return Me._mnu_Main_Document_IncomingPayments
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_IncomingPayments = value
        End Set
    End Property

    ''' <summary>
    ''' First of four status captions whose description adds a second line, joined with vbCrLf so
    ''' the grid help shows it on its own line, stating that the placeholder #date# stands for a
    ''' date. Nothing in this property replaces #date#, so whoever builds the menu must substitute
    ''' it, and a translation should keep the token spelled exactly #date#. This one sets the lawyer
    ''' status ('Status Rechtsanwalt setzen').
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Status Rechtsanwalt setzen' ein." & vbCrLf & "Platzhalter #date# - für Datum")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_SetAdvocatState As Text
        Get
            ' Returns the caption with any #date# token still in place.
            Return Me._mnu_Main_Document_SetAdvocatState
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_SetAdvocatState = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for editing the dunning status ('Mahnstatus bearbeiten'); it uses the same #date#
    ''' placeholder convention as the property above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Mahnstatus bearbeiten' ein." & vbCrLf & "Platzhalter #date# - für Datum")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_SetDunningInfoState As Text
        Get
            Return Me._mnu_Main_Document_SetDunningInfoState
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_SetDunningInfoState = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for writing off an amount ('Betrag ausbuchen'); it also supports the #date#
    ''' placeholder, which is left for the menu-building code to replace.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Betrag ausbuchen' ein." & vbCrLf & "Platzhalter #date# - für Datum")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_SetAdjustState As Text
        Get
            Return Me._mnu_Main_Document_SetAdjustState
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_SetAdjustState = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for setting the collection status ('Status Inkasso setzen'), the last of the #date#
    ''' placeholder captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Status Inkasso setzen' ein." & vbCrLf & "Platzhalter #date# - für Datum")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_SetCashingState As Text
        Get
            Return Me._mnu_Main_Document_SetCashingState
        End Get
        Set(value As Text)
            ' Stores the caption as given; a value that lacks #date# is accepted, and that simply
            ' leaves no date for the menu code to insert.
            Me._mnu_Main_Document_SetCashingState = value
        End Set
    End Property
#End Region 'Options

#Region "Interface"

#End Region 'Interface

#End Region 'Base

#End Region 'Main_Document

End Class
