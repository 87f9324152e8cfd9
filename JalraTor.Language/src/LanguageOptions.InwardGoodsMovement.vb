Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Every property here carries the same Category string, and the PropertyGrid groups by that
    ''' exact string, so a property whose string differs in any way shows up under a heading of its
    ''' own instead of with the goods-receipt captions.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Headline_Register As Text

    ''' <summary>
    ''' Like every caption here, this is an auto-implemented property, so it holds Nothing until
    ''' something assigns it. Code that reads it before the language values are loaded gets Nothing,
    ''' not an empty Text.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Headline_Search As Text

    ''' <summary>
    ''' The Description text appears only in the grid's help pane when this row is selected. Editing
    ''' it changes neither the stored caption nor how the property is found.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Headline_Selection As Text

    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the designer serializer write out the members
    ''' of the Text instance instead of a reference to it. So what persists for this caption is
    ''' whatever Text itself exposes for serialization.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Date As Text

    ''' <summary>
    ''' The delivery-note date label shares the DeliveryDate suffix with its text field and its list
    ''' column. Renaming one of the three without the others splits a set that is otherwise named
    ''' alike.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Lieferschein-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_DeliveryDate As Text

    ''' <summary>
    ''' Because the property is Overridable, a class derived from LanguageOptions can supply its own
    ''' getter and setter for this caption. Callers going through a LanguageOptions reference then
    ''' get the derived behaviour.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Lieferschein-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_DeliveryNumber As Text

    ''' <summary>
    ''' With the grid's default sorting, rows inside a category are ordered by name, not by
    ''' declaration. So BillingDate and BillingNumber appear above the Delivery captions even though
    ''' they are declared after them.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Rechnungs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_BillingDate As Text

    ''' <summary>
    ''' The billing-number label uses the same BillingNumber suffix as
    ''' txt_InwardGoodsMovement_BillingNumber and the matching list column. All three have to be set
    ''' for a language to cover this field everywhere.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Rechnungs-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_BillingNumber As Text

    ''' <summary>
    ''' This label and txt_InwardGoodsMovement_Info are Text, while the Info column further down is
    ''' a String. A value cannot be copied between them by plain assignment.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Info As Text

    ''' <summary>
    ''' The Lot label has its counterparts in txt_InwardGoodsMovement_Lot and in the
    ''' Position_NewDelivery_Lot column. There is no list-level Lot column; the list level has Count
    ''' instead.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Lot As Text

    ''' <summary>
    ''' The Price label pairs with txt_InwardGoodsMovement_Price and with the NewDelivery Price
    ''' column. There is no list-level Price column.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Price As Text

    ''' <summary>
    ''' A name-based lookup built from "txt_InwardGoodsMovement_" plus this suffix finds no
    ''' property. It has to cope with that result instead of assuming every label has a field.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Sum As Text

    ''' <summary>
    ''' AllowancePercent holds the caption for the rate. AllowanceSum below holds the caption for
    ''' the resulting amount. Each has its own label, text field and NewDelivery column, so the two
    ''' are never shared.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Rabattsatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_AllowancePercent As Text

    ''' <summary>
    ''' Both Allowance captions begin with "Allowance", so a prefix match on that word returns two
    ''' properties. Lookups need the full suffix.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_AllowanceSum As Text

    ''' <summary>
    ''' The NetSum label sorts after AllowanceSum and before Price in the grid. The column with the
    ''' same meaning is named SumNet, so the two land in different places in the sorted list.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_NetSum As Text

    ''' <summary>
    ''' The Stock caption has a label and a text field, but no list column among the ones declared
    ''' in this class.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Stock As Text

    ''' <summary>
    ''' Apart from the three headline captions, Done is the only label here that has neither a
    ''' text-field nor a list-column counterpart.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warenzugang - Bestellte Position als erledigt kennzeichnen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_InwardGoodsMovement_Done As Text

    ''' <summary>
    ''' The text-field captions follow the label captions one for one, except that Sum, NetSum and
    ''' Done have no txt_ property. A text field for one of those needs its own property here.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_Date As Text

    ''' <summary>
    ''' DeliveryDate has the text-field form of the label caption of the same suffix. It is typed
    ''' Text, like the labels, so label and field values can be assigned to each other directly.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Lieferschein-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_DeliveryDate As Text

    ''' <summary>
    ''' The DeliveryNumber field caption is separate from the label caption. A language may give the
    ''' two different wording without one overwriting the other.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Lieferschein-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_DeliveryNumber As Text

    ''' <summary>
    ''' The BillingDate field follows the same pattern: one Text property per field, set
    ''' independently of the label and the column.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Rechnungs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_BillingDate As Text

    ''' <summary>
    ''' The BillingNumber field caption stays Nothing if a language leaves it out, since no
    ''' initializer is declared.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Rechnungs-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_BillingNumber As Text

    ''' <summary>
    ''' The Info field caption is the Text counterpart of lbl_InwardGoodsMovement_Info. The Info
    ''' column further down is a String.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_Info As Text

    ''' <summary>
    ''' Lot is the quantity field. Its column caption exists only at position level, under the
    ''' NewDelivery prefix.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_Lot As Text

    ''' <summary>
    ''' The Price field caption; the same suffix is used by the label and by the NewDelivery column.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_Price As Text

    ''' <summary>
    ''' The rate field. Here AllowancePercent keeps the order Allowance then Percent, consistent
    ''' with the label and the column.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Rabattsatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_AllowancePercent As Text

    ''' <summary>
    ''' The AllowanceSum field is the last txt_ property before Stock. In the sorted grid it still
    ''' appears before Date, because the names compare alphabetically.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_AllowanceSum As Text

    ''' <summary>
    ''' Stock is the final text-field caption. Everything after it in the class is list-view
    ''' related.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warenzugang - Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_InwardGoodsMovement_Stock As Text

    ''' <summary>
    ''' The list view caption itself is a Text, like the label and text-field captions. The column
    ''' captions that follow are plain String, so each group is edited and persisted differently in
    ''' the grid. Code that assigns them has to match the type of its group.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Warenzugang - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_InwardGoodsMovement As Text

    ''' <summary>
    ''' Column captions start here. Changing one of them from String to Text, or the reverse,
    ''' changes its type for every caller that reads or sets it.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Warenzugangs-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_IdKey As String

    ''' <summary>
    ''' As a String, the column caption's whole value is the text itself. It is set by plain
    ''' assignment and compared by value, unlike the Text-typed captions above.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Warenzugangs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Date As String

    ''' <summary>
    ''' The DeliveryDate column caption completes the label, field and column trio for this suffix.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Lieferschein-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_DeliveryDate As String

    ''' <summary>
    ''' The DeliveryNumber column caption; being a String, it defaults to Nothing when unset.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Lieferschein-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_DeliveryNumber As String

    ''' <summary>
    ''' The BillingDate column caption, declared in the same order as the labels. The grid will
    ''' still re-sort it by name.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Rechnungs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_BillingDate As String

    ''' <summary>
    ''' The BillingNumber column caption; the same suffix as the label and the field, with a
    ''' different type from both.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Rechnungs-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_BillingNumber As String

    ''' <summary>
    ''' The Info column caption is a String, while the label and field of the same suffix are Text.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Info As String

    ''' <summary>
    ''' The column uses SumNet while the matching label uses NetSum. Code that pairs a column with
    ''' its label by name has to allow for the different word order.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Netto-Summe des Warenzugangs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_SumNet As String

    ''' <summary>
    ''' This Sum column and SumNet above are list-level totals. Position_NewDelivery_Sum below is a
    ''' different caption, even though its name also ends in Sum.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Summe des Warenzugangs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Sum As String

    ''' <summary>
    ''' The Count column has no label or text-field counterpart in this class. The nearest
    ''' field-level caption, Lot, is a separate property.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Menge der Warenzugänge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Count As String

    ''' <summary>
    ''' From here on the column names carry Position_, which keeps them together after the
    ''' list-level columns in the grid's alphabetical order.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Bestell-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_BookingDate As String

    ''' <summary>
    ''' Position_BookingNumber pairs with Position_BookingDate. Neither has a label or text field in
    ''' this class.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Bestell-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_BookingNumber As String

    ''' <summary>
    ''' The NewDelivery columns share the Position_NewDelivery_ prefix, so Lot, Price, Sum,
    ''' AllowancePercent and AllowanceSum sort as one block. A further delivery column should use
    ''' the same prefix to stay in that block.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - neue Lieferung - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_NewDelivery_Lot As String

    ''' <summary>
    ''' The price column for a new delivery at position level. It is separate from lbl_ and
    ''' txt_InwardGoodsMovement_Price, so setting one leaves the others unchanged.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position -neue Lieferung -  Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_NewDelivery_Price As String

    ''' <summary>
    ''' Four properties in this class have names ending in _Sum: the label, the list-level column,
    ''' this column and the AllowanceSum ones. A suffix search on "Sum" alone is ambiguous.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position -neue Lieferung -  Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_NewDelivery_Sum As String

    ''' <summary>
    ''' The position-level rate column caption, held as a String, unlike the Text-typed rate label
    ''' and field.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position -neue Lieferung -  Rabatt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_NewDelivery_AllowancePercent As String

    ''' <summary>
    ''' The last caption in the class. A caption added after it needs the same Category string as
    ''' the others to be grouped with them.
    ''' </summary>
    <Category("InwardGoodsMovement")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position -neue Lieferung -  Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_NewDelivery_AllowanceSum As String

End Class
