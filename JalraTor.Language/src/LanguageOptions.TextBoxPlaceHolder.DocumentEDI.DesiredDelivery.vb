' Declares placeholder captions for document input fields as one Text-typed property per field.
' The fields cover dunning, EDI references, desired and expected delivery, position-block article
' names and accounting period, and numbered cost-allocation slots. None of the properties has
' logic: each is plain storage, read and written by callers and by design-time tooling through the
' ComponentModel attributes imported here. Every property uses the same category string, so a
' property grid lists them under one heading, and each requests content serialization so the
' designer persists the inner values of the Text object. The class is Partial and implements
' iLanguage_KanBan, so these members merge with the rest of the LanguageOptions declaration.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Textbox - PlaceHolder - Document"

#Region "Dunning"

#Region "ConsiderationReductionInfo"

  ''' <summary>
  ''' Auto-implemented and Overridable, so it reads Nothing until something assigns a Text instance,
  ''' and a derived class may supply its own accessors. The Category literal must match the others
  ''' character for character, because a property grid groups by that exact string and a typo would
  ''' create a separate heading.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Info Entgeltminderung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionInfo As Text

#End Region

#Region "ToDun"

  ''' <summary>
  ''' The German Description string is what a property grid shows in its help pane when this
  ''' property is selected. It is display text only and gives the property no default value.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Mahnen ja/nein' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_ToDun As Text

#End Region

#Region "ToDunInfo"

  ''' <summary>
  ''' DesignerSerializationVisibility.Content makes the designer serializer write out the members of
  ''' the Text object held here instead of assigning a new reference. Edits made inside that object
  ''' can therefore be persisted.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Mahn-Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Dunning_ToDunInfo As Text

#End Region

#End Region

#Region "EDI"

#Region "EDI_OrderType"

  ''' <summary>
  ''' Names follow the pattern txt_TextBoxPlaceHolder_Document_&lt;group&gt;_&lt;field&gt;, and each
  ''' #Region label repeats the field part. A renamed property should keep its region label in step
  ''' so the file stays navigable.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - EDI Bestell-Art' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_EDI_OrderType As Text

#End Region

#Region "EDI_RefNumber_CentralisedBuying"

  ''' <summary>
  ''' Designer-generated code refers to these properties by name. Renaming one, as with this
  ''' centralised-buying reference label, breaks any such code written against the old name.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - EDI Referenz Sammelbestellung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_EDI_RefNumber_CentralisedBuying As Text

#End Region

#Region "EDI_RefNumber_StoreNumber"

  ''' <summary>
  ''' A read before any assignment returns Nothing. Code that reaches into this label's members
  ''' needs an instance set first or a null check.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - EDI Referenz Filialnummer' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_EDI_RefNumber_StoreNumber As Text

#End Region

#Region "EDITransportType"

  ''' <summary>
  ''' The name contains EDI twice because the group prefix EDI_ is followed by the field name
  ''' EDITransportType. Callers must use the spelling exactly as declared.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - EDI Transport-Art' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_EDI_EDITransportType As Text

#End Region

#End Region

#Region "DesiredDelivery"

#Region "Date"

  ''' <summary>
  ''' DesiredDelivery and ExpectedDelivery both contain regions called Date, CalendarWeek and Info.
  ''' Only the property names, not the region labels, tell the two groups apart.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Wunsch-Lieferung - Datum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_DesiredDelivery_Date As Text

#End Region

#Region "CalendarWeek"

  ''' <summary>
  ''' Holds the caption for the desired-delivery calendar-week field. It is separate from the date
  ''' caption above, so each one can be set independently.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Wunsch-Lieferung - Kalenderwoche' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_DesiredDelivery_CalendarWeek As Text

#End Region

#Region "Info"

  ''' <summary>
  ''' Caption for the free-text info field of the desired delivery. It follows the same pattern as
  ''' the date and calendar-week captions.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Wunsch-Lieferung - Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_DesiredDelivery_Info As Text

#End Region

#Region "IsFixDate"

  ''' <summary>
  ''' Stores only the caption for the field that marks the desired date as fixed. The flag itself is
  ''' not held here.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Wunsch-Lieferung - Wunschdatum = Fixdatum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_DesiredDelivery_IsFixDate As Text

#End Region

#End Region

#Region "PositionBlock"

#Region "ArticleName1"

  ''' <summary>
  ''' First of five parallel article-name captions numbered 1 to 5. Each is its own property, so
  ''' assigning one leaves the others Nothing.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Position-Block - Artikelname 1' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName1 As Text

#End Region

#Region "ArticleName2"

  ''' <summary>
  ''' Second article-name caption. It is independent of the others in the position block.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Position-Block - Artikelname 2' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName2 As Text

#End Region

#Region "ArticleName3"

  ''' <summary>
  ''' Third article-name caption. The number is part of the property name, not an index parameter.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Position-Block - Artikelname 3' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName3 As Text

#End Region

#Region "ArticleName4"

  ''' <summary>
  ''' Fourth article-name caption. Code that handles all five must name each property explicitly.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Position-Block - Artikelname 4' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName4 As Text

#End Region

#Region "ArticleName5"

  ''' <summary>
  ''' Fifth and last article-name caption declared in the position block.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Position-Block - Artikelname 5' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName5 As Text

#End Region

#Region "AccountingPeriod"

  ''' <summary>
  ''' Accounting-period caption, grouped with the position-block fields rather than with the
  ''' delivery groups.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Position-Block - Abrechnungszeitraum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_PositionBlock_AccountingPeriod As Text

#End Region

#End Region

#Region "ExpectedDelivery"

#Region "Date"

  ''' <summary>
  ''' ExpectedDelivery repeats the Date, CalendarWeek and Info trio of DesiredDelivery as separate
  ''' properties. A caption set for one group does not carry over to the other.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Voraussichtliches Lieferdatum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Date As Text

#End Region

#Region "CalendarWeek"

  ''' <summary>
  ''' Caption for the expected-delivery calendar week. It pairs with the date caption above.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Voraussichtliche Liefer-Kalenderwoche' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_ExpectedDelivery_CalendarWeek As Text

#End Region

#Region "Info"

  ''' <summary>
  ''' Its Description names a general delivery-info field, although the property sits in the
  ''' ExpectedDelivery group.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Lieferinfo' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Info As Text

#End Region

#End Region

#Region "CostAllocation"

#Region " 1"

#Region "Text"

  ''' <summary>
  ''' Cost-allocation slots 1 to 3 each declare six captions in the same order: Text,
  ''' AdditionOrReduction, PercentOrSum, Combination, Sum and SubSum. The slot number is embedded in
  ''' the name, as in CostAllocation1_, so code that walks the slots must map each number to its
  ''' properties by hand.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 1 - Text' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation1_Text As Text

#End Region

#Region "AdditionOrReduction"

  ''' <summary>
  ''' Caption for the choice between surcharge and discount in slot 1. Only the label is stored, not
  ''' the choice.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 1 - Zuschlag oder Rabatt' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation1_AdditionOrReduction As Text

#End Region

#Region "PercentOrSum"

  ''' <summary>
  ''' Caption for the choice between percentage and fixed amount in slot 1.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 1 - Prozent oder Summe' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation1_PercentOrSum As Text

#End Region

#Region "Combination"

  ''' <summary>
  ''' Caption for slot 1's combination setting. This file declares the label only.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 1 - Kombination' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation1_Combination As Text

#End Region

#Region "Sum"

  ''' <summary>
  ''' Named Sum, but its Description labels the field as the value of the allocation. Keep the
  ''' Description in step if that field's meaning changes.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 1 - Wert' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation1_Sum As Text

#End Region

#Region "SubSum"

  ''' <summary>
  ''' Caption for slot 1's subtotal. It closes the six-property set for this slot.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 1 - Zwischensumme' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation1_SubSum As Text

#End Region

#End Region

#Region " 2"

#Region "Text"

  ''' <summary>
  ''' Slot 2 mirrors slot 1 property for property, differing only in the digit inside each name and
  ''' Description.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 2 - Text' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation2_Text As Text

#End Region

#Region "AdditionOrReduction"

  ''' <summary>
  ''' Surcharge-or-discount caption for slot 2.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 2 - Zuschlag oder Rabatt' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation2_AdditionOrReduction As Text

#End Region

#Region "PercentOrSum"

  ''' <summary>
  ''' Percentage-or-amount caption for slot 2.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 2 - Prozent oder Summe' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation2_PercentOrSum As Text

#End Region

#Region "Combination"

  ''' <summary>
  ''' Combination caption for slot 2.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 2 - Kombination' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation2_Combination As Text

#End Region

#Region "Sum"

  ''' <summary>
  ''' Value caption for slot 2. Its Description reads 'Wert' like slot 1's Sum.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 2 - Wert' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation2_Sum As Text

#End Region

#Region "SubSum"

  ''' <summary>
  ''' Subtotal caption for slot 2. It is the last of that slot's six properties.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 2 - Zwischensumme' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation2_SubSum As Text

#End Region

#End Region

#Region " 3"

#Region "Text"

  ''' <summary>
  ''' Slot 3 repeats the same six-property layout with the digit 3 in every name.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 3 - Text' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation3_Text As Text

#End Region

#Region "AdditionOrReduction"

  ''' <summary>
  ''' Surcharge-or-discount caption for slot 3.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 3 - Zuschlag oder Rabatt' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation3_AdditionOrReduction As Text

#End Region

#Region "PercentOrSum"

  ''' <summary>
  ''' Percentage-or-amount caption for slot 3.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 3 - Prozent oder Summe' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation3_PercentOrSum As Text

#End Region

#Region "Combination"

  ''' <summary>
  ''' Combination caption for slot 3.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 3 - Kombination' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation3_Combination As Text

#End Region

#Region "Sum"

  ''' <summary>
  ''' Value caption for slot 3.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 3 - Wert' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation3_Sum As Text

#End Region

#Region "SubSum"

  ''' <summary>
  ''' Subtotal caption for slot 3.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 3 - Zwischensumme' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation3_SubSum As Text

#End Region

#End Region

#Region " 4"

#Region "Text"

  ''' <summary>
  ''' Slot 4 declares only its Text caption here. Unlike slots 1 to 3, it has no
  ''' AdditionOrReduction, PercentOrSum, Combination, Sum or SubSum property in this file.
  ''' </summary>
  <Category("TextBoxPlaceHolder")>
  <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 4 - Text' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation4_Text As Text

#End Region

#End Region

#End Region

#End Region

End Class
