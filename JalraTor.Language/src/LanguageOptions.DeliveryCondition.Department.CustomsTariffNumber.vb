' Holds the editable captions and message texts for three master-data screens: customs tariff
' numbers, delivery conditions and departments. Each one is an overridable property backed by a
' private field of the same name with a leading underscore. Every getter returns its field and
' every setter overwrites it, with no validation, defaulting or change notification, so a read
' always yields the last value assigned. Category and Description attributes group and explain the
' entries in a property-grid editor, and every member carries the Content serialization hint.
' Message texts keep their #return#, #Zeit# and #Benutzer# placeholders verbatim, because nothing
' in this class substitutes them.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " - KanBan - "

#Region " - CustomsTariffNumber - "

    ''' <summary>
    ''' Category puts this entry under the 'CustomsTariffNumber' group in a property grid, and
    ''' Description supplies the help text shown for it. Both affect only how the entry is
    ''' displayed, not the stored value. The list-view caption is typed Text, while the column
    ''' captions that follow are plain Strings, so the two kinds cannot be swapped without changing
    ''' callers.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Zolltarifnummer - Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_CustomsTariffNumber As Text
        Get
            ' No initializer or fallback exists here, so before any assignment this returns the
            ' field's default value rather than a prepared caption.
            Return Me._lsv_CustomsTariffNumber
        End Get
        Set(value As Text)
            ' Assigns without a check; assigning Nothing simply clears the caption until it is set
            ' again.
            Me._lsv_CustomsTariffNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View für 'Zolltarifnummer - Auflistung'
    ''' </summary>
    Private _lsv_CustomsTariffNumber As Text

    ''' <summary>
    ''' Column headers are held as plain Strings rather than Text, so code that fills list-view
    ''' headers reads a string directly from this property.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Zolltarifnummer - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CustomsTariffNumber_Matchcode As String
        Get
            ' The field is a String with no initializer, so until it is assigned this returns
            ' Nothing, not an empty string; code that sets a column header from it receives
            ' Nothing in that case.
            Return Me._lsv_clm_CustomsTariffNumber_Matchcode
        End Get
        Set(value As String)
            ' Any string is accepted, including an empty one, which would leave the column header
            ' blank.
            Me._lsv_clm_CustomsTariffNumber_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Zolltarifnummer - Matchcode'
    ''' </summary>
    Private _lsv_clm_CustomsTariffNumber_Matchcode As String

    ''' <summary>
    ''' A separate field from the matchcode header, so the two columns can be captioned
    ''' independently and changing one never touches the other.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Zolltarifnummer - Beschreibung' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CustomsTariffNumber_Description As String
        Get
            Return Me._lsv_clm_CustomsTariffNumber_Description
        End Get
        Set(value As String)
            Me._lsv_clm_CustomsTariffNumber_Description = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Zolltarifnummer - Beschreibung'
    ''' </summary>
    Private _lsv_clm_CustomsTariffNumber_Description As String

    ''' <summary>
    ''' The property name says StockInfo while its texts speak of quantity information; both refer
    ''' to this single column header and its one backing field.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Zolltarifnummer - Mengen-Info' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CustomsTariffNumber_StockInfo As String
        Get
            ' Returns the stored header unchanged; there is no fallback to another column's
            ' caption when this one is unset.
            Return Me._lsv_clm_CustomsTariffNumber_StockInfo
        End Get
        Set(value As String)
            Me._lsv_clm_CustomsTariffNumber_StockInfo = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Zolltarifnummer - Mengen-Info'
    ''' </summary>
    Private _lsv_clm_CustomsTariffNumber_StockInfo As String

    ''' <summary>
    ''' The Description is two literals joined with vbNewLine, so the editor's help pane shows the
    ''' placeholder note on its own line. The stored message may contain #return#, and this property
    ''' keeps it verbatim. For example, assigning "Delete this entry?#return#It cannot be restored."
    ''' reads back exactly that string, placeholder included, because no line break is inserted
    ''' here.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zolltarifnummer - Löschen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_CustomsTariffNumber_Delete As String
        Get
            ' Returns the raw template; placeholders are still present in the result.
            Return Me._msg_CustomsTariffNumber_Delete
        End Get
        Set(value As String)
            Me._msg_CustomsTariffNumber_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Zolltarifnummer - Löschen' + Platzhalter #return# (Umbruch)
    ''' </summary>
    Private _msg_CustomsTariffNumber_Delete As String

    ''' <summary>
    ''' Three placeholders are documented for this message. A template such as "Deleted on #Zeit# by
    ''' #Benutzer#." is stored and read back unchanged, so the getter never fills in the deletion
    ''' time or the user; only the placeholder names matter to this property.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zolltarifnummer - Bereits Gelöscht' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_CustomsTariffNumber_Killed As String
        Get
            Return Me._msg_CustomsTariffNumber_Killed
        End Get
        Set(value As String)
            ' The setter does not check that the placeholders are present or spelled as
            ' documented; a template without #Zeit# is stored just the same.
            Me._msg_CustomsTariffNumber_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Zolltarifnummer - Bereits Gelöscht' + Platzhalter #return# (Umbruch), #Zeit# (Uhrzeit des Löschens), #Benutzer# (Benutzer, der den Datensatz gelöscht hat)
    ''' </summary>
    Private _msg_CustomsTariffNumber_Killed As String

    ''' <summary>
    ''' Although the name ends in DoubleRecord, the editor text describes the case where no country
    ''' can be identified. The 'already present' message for tariff numbers is held separately in
    ''' msg_CustomsTariff_DoubleRecord, so the two must not be mixed up when wiring messages.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zolltarifnummer - Kein Land zu identifizieren' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_CustomsTariffNumber_DoubleRecord As String
        Get
            ' Returns only this field; it shares no storage with msg_CustomsTariff_DoubleRecord.
            Return Me._msg_CustomsTariffNumber_DoubleRecord
        End Get
        Set(value As String)
            Me._msg_CustomsTariffNumber_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Zolltarifnummer - Kein Land zu identifizieren' + Platzhalter #return# (Umbruch)
    ''' </summary>
    Private _msg_CustomsTariffNumber_DoubleRecord As String

    ''' <summary>
    ''' Stored as a plain String, unlike the Text-typed captions, and it is the only form-related
    ''' text in this region.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber"),
    System.ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Zolltarifnummer - Import (Abgleich)' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_CustomsTariffNumber_Interface As String
        Get
            Return Me._frm_CustomsTariffNumber_Interface
        End Get
        Set(value As String)
            Me._frm_CustomsTariffNumber_Interface = value
        End Set
    End Property
    ''' <summary>
    ''' Beschreibung eines Forms für 'Zolltarifnummer - Import-Abgleich'
    ''' </summary>
    Private _frm_CustomsTariffNumber_Interface As String

    ''' <summary>
    ''' This entry is filed under the 'Language' category rather than 'CustomsTariffNumber', so a
    ''' property grid lists it apart from the other tariff-number texts. It is a distinct member
    ''' from msg_CustomsTariffNumber_DoubleRecord, with its own field, and editing one leaves the
    ''' other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zolltarifnummer - Bereits Vorhanden' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch"),
  System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_CustomsTariff_DoubleRecord As String
        Get
            ' Returns the raw template with #return# still embedded.
            Return Me._msg_CustomsTariff_DoubleRecord
        End Get
        Set(value As String)
            Me._msg_CustomsTariff_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Zolltarifnummer - Bereits Vorhanden' + Platzhalter #return# (Umbruch)
    ''' </summary>
    Private _msg_CustomsTariff_DoubleRecord As String

#End Region

#Region " - DeliveryCondition - "

    ''' <summary>
    ''' Buttons use TextType while labels, text boxes and list views use Text. Changing this type
    ''' would alter the public signature for every caller and for any subclass overriding this
    ''' Overridable property.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Liefer-Art' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DeliveryCondition As TextType
        Get
            ' Returns whatever TextType value was last assigned; no default button caption is
            ' built here.
            Return Me._btn_DeliveryCondition
        End Get
        Set(value As TextType)
            ' The stored value is replaced wholesale; there is no merging with a previous caption.
            Me._btn_DeliveryCondition = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung für die Schaltfläche 'Liefer-Art'
    ''' </summary>
    Private _btn_DeliveryCondition As TextType

    ''' <summary>
    ''' The main headline of the delivery-condition screen, kept apart from the list, search and
    ''' selection headlines that follow, each with its own field.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_Headline As Text
        Get
            Return Me._lbl_DeliveryCondition_Headline
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Überschrift'
    ''' </summary>
    Private _lbl_DeliveryCondition_Headline As Text

    ''' <summary>
    ''' This property and the Search and Selection headlines below all share the same Description
    ''' and summary, so in a property grid only the property name tells them apart.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_Headline_Register As Text
        Get
            Return Me._lbl_DeliveryCondition_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_Headline_Register = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung'
    ''' </summary>
    Private _lbl_DeliveryCondition_Headline_Register As Text

    ''' <summary>
    ''' Same help text as the register headline, but it is a separate property with its own field;
    ''' setting the register headline does not fill this one.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_Headline_Search As Text
        Get
            Return Me._lbl_DeliveryCondition_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_Headline_Search = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung'
    ''' </summary>
    Private _lbl_DeliveryCondition_Headline_Search As Text

    ''' <summary>
    ''' The third headline sharing the same help text; it stays at its default until it is assigned
    ''' on its own.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_Headline_Selection As Text
        Get
            Return Me._lbl_DeliveryCondition_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_Headline_Selection = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung'
    ''' </summary>
    Private _lbl_DeliveryCondition_Headline_Selection As Text

    ''' <summary>
    ''' The label caption for the matchcode field. The matching text-box entry is
    ''' txt_DeliveryCondition_Matchcode further down, and the two are stored independently.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_Matchcode As Text
        Get
            Return Me._lbl_DeliveryCondition_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Matchcode'
    ''' </summary>
    Private _lbl_DeliveryCondition_Matchcode As Text

    ''' <summary>
    ''' The net and gross free-limit captions are a pair of independent fields; nothing here derives
    ''' the gross caption from the net one or keeps them consistent.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Liefer-Freigrenze (Netto)' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_FreeBorder_NetSum As Text
        Get
            Return Me._lbl_DeliveryCondition_FreeBorder_NetSum
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_FreeBorder_NetSum = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Liefer-Freigrenze (Netto)'
    ''' </summary>
    Private _lbl_DeliveryCondition_FreeBorder_NetSum As Text

    ''' <summary>
    ''' Gross counterpart of the previous label; it must be assigned on its own, or it stays at its
    ''' default.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Liefer-Freigrenze (Brutto)' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_FreeBorder_GrossSum As Text
        Get
            Return Me._lbl_DeliveryCondition_FreeBorder_GrossSum
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_FreeBorder_GrossSum = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Liefer-Freigrenze (Brutto)'
    ''' </summary>
    Private _lbl_DeliveryCondition_FreeBorder_GrossSum As Text

    ''' <summary>
    ''' The label over the choice between percentage and fixed sum. The captions of the two choices
    ''' themselves are rad_DeliveryCondition_Addition_Percent and
    ''' rad_DeliveryCondition_Addition_Sum.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Zuschlag-Art (Prozent oder Summe)' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_AdditionCharacter As Text
        Get
            Return Me._lbl_DeliveryCondition_AdditionCharacter
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_AdditionCharacter = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Zuschlag-Art (Prozent oder Summe)'
    ''' </summary>
    Private _lbl_DeliveryCondition_AdditionCharacter As Text

    ''' <summary>
    ''' The label caption for the surcharge value. Its text-box counterpart in the editor is
    ''' txt_DeliveryCondition_AdditionSumNet, whose help text also speaks of 'Wert'.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Liefer-Zuschlag - Wert' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_AdditionValue As Text
        Get
            Return Me._lbl_DeliveryCondition_AdditionValue
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_AdditionValue = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Liefer-Zuschlag - Wert'
    ''' </summary>
    Private _lbl_DeliveryCondition_AdditionValue As Text

    ''' <summary>
    ''' The gross surcharge label, paired with txt_DeliveryCondition_AdditionSumGross below; the two
    ''' captions are held in separate fields.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Liefer-Zuschlag - Summe (Brutto)' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DeliveryCondition_AdditionCurrencyGross As Text
        Get
            Return Me._lbl_DeliveryCondition_AdditionCurrencyGross
        End Get
        Set(value As Text)
            Me._lbl_DeliveryCondition_AdditionCurrencyGross = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Liefer-Art - Liefer-Zuschlag - Summe (Brutto)'
    ''' </summary>
    Private _lbl_DeliveryCondition_AdditionCurrencyGross As Text

    ''' <summary>
    ''' The text-box entries from here on mirror the labels above name by name but use their own
    ''' fields, so a label and its text box can carry different captions.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DeliveryCondition_Matchcode As Text
        Get
            Return Me._txt_DeliveryCondition_Matchcode
        End Get
        Set(value As Text)
            Me._txt_DeliveryCondition_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Liefer-Art - Matchcode'
    ''' </summary>
    Private _txt_DeliveryCondition_Matchcode As Text

    ''' <summary>
    ''' Net free-limit text-box caption, independent of lbl_DeliveryCondition_FreeBorder_NetSum.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Freigrenze (Netto)' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DeliveryCondition_FreeBorder_NetSum As Text
        Get
            Return Me._txt_DeliveryCondition_FreeBorder_NetSum
        End Get
        Set(value As Text)
            Me._txt_DeliveryCondition_FreeBorder_NetSum = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Freigrenze (Netto)'
    ''' </summary>
    Private _txt_DeliveryCondition_FreeBorder_NetSum As Text

    ''' <summary>
    ''' Gross free-limit text-box caption; assigning the net caption leaves this one unchanged.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Freigrenze (Brutto)' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DeliveryCondition_FreeBorder_GrossSum As Text
        Get
            Return Me._txt_DeliveryCondition_FreeBorder_GrossSum
        End Get
        Set(value As Text)
            Me._txt_DeliveryCondition_FreeBorder_GrossSum = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Freigrenze (Brutto)'
    ''' </summary>
    Private _txt_DeliveryCondition_FreeBorder_GrossSum As Text

    ''' <summary>
    ''' The text-box caption used when the surcharge is a percentage. There is no separate label for
    ''' it in this region, only the shared value label.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Prozent)' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DeliveryCondition_AdditionPercent As Text
        Get
            Return Me._txt_DeliveryCondition_AdditionPercent
        End Get
        Set(value As Text)
            Me._txt_DeliveryCondition_AdditionPercent = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Prozentual'
    ''' </summary>
    Private _txt_DeliveryCondition_AdditionPercent As Text

    ''' <summary>
    ''' Although named SumNet, its editor text calls it the surcharge value, which is the same
    ''' wording as lbl_DeliveryCondition_AdditionValue; go by the property name when wiring
    ''' controls.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Wert' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DeliveryCondition_AdditionSumNet As Text
        Get
            Return Me._txt_DeliveryCondition_AdditionSumNet
        End Get
        Set(value As Text)
            Me._txt_DeliveryCondition_AdditionSumNet = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Wert'
    ''' </summary>
    Private _txt_DeliveryCondition_AdditionSumNet As Text

    ''' <summary>
    ''' Gross surcharge text-box caption, stored separately from the net one.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Summe (Brutto)' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DeliveryCondition_AdditionSumGross As Text
        Get
            Return Me._txt_DeliveryCondition_AdditionSumGross
        End Get
        Set(value As Text)
            Me._txt_DeliveryCondition_AdditionSumGross = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Summe (Brutto)'
    ''' </summary>
    Private _txt_DeliveryCondition_AdditionSumGross As Text

    ''' <summary>
    ''' The two radio-button captions are independent properties; nothing here ensures both are set,
    ''' so one option can show a caption while the other is still at its default.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Liefer-Art - Zuschlag-Art - Prozentual' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_DeliveryCondition_Addition_Percent As Text
        Get
            Return Me._rad_DeliveryCondition_Addition_Percent
        End Get
        Set(value As Text)
            Me._rad_DeliveryCondition_Addition_Percent = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des RadioButtons für 'Liefer-Art - Zuschlag-Art - Prozentual'
    ''' </summary>
    Private _rad_DeliveryCondition_Addition_Percent As Text

    ''' <summary>
    ''' Caption for the fixed-sum option, counterpart of the percentage option above.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Liefer-Art - Zuschlag-Art - Summe' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_DeliveryCondition_Addition_Sum As Text
        Get
            Return Me._rad_DeliveryCondition_Addition_Sum
        End Get
        Set(value As Text)
            Me._rad_DeliveryCondition_Addition_Sum = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des RadioButtons für 'Liefer-Art - Zuschlag-Art - Summe'
    ''' </summary>
    Private _rad_DeliveryCondition_Addition_Sum As Text

    ''' <summary>
    ''' The list-view caption is typed Text, while its column headers below are Strings, as in the
    ''' tariff-number region.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Liefer-Art - Auflistung' ein."),
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_DeliveryCondition As Text
        Get
            Return Me._lsv_DeliveryCondition
        End Get
        Set(value As Text)
            Me._lsv_DeliveryCondition = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View für 'Liefer-Art - Auflistung'
    ''' </summary>
    Private _lsv_DeliveryCondition As Text

    ''' <summary>
    ''' The first delivery-condition column header, returned as a String, or Nothing while unset.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Matchcode' ein."),
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DeliveryCondition_Matchcode As String
        Get
            Return Me._lsv_clm_DeliveryCondition_Matchcode
        End Get
        Set(value As String)
            Me._lsv_clm_DeliveryCondition_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Liefer-Art - Matchcode'
    ''' </summary>
    Private _lsv_clm_DeliveryCondition_Matchcode As String

    ''' <summary>
    ''' A single free-limit column header, although there are separate net and gross labels and text
    ''' boxes; only one caption exists here for the list.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Freigrenze' ein."),
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DeliveryCondition_FreeBorder As String
        Get
            Return Me._lsv_clm_DeliveryCondition_FreeBorder
        End Get
        Set(value As String)
            Me._lsv_clm_DeliveryCondition_FreeBorder = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Liefer-Art - Freigrenze'
    ''' </summary>
    Private _lsv_clm_DeliveryCondition_FreeBorder As String

    ''' <summary>
    ''' Column header for the surcharge kind, matching lbl_DeliveryCondition_AdditionCharacter in
    ''' meaning but held in its own field.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Zuschlag-Art' ein."),
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DeliveryCondition_AdditionCharacter As String
        Get
            Return Me._lsv_clm_DeliveryCondition_AdditionCharacter
        End Get
        Set(value As String)
            Me._lsv_clm_DeliveryCondition_AdditionCharacter = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Liefer-Art - Zuschlag-Art'
    ''' </summary>
    Private _lsv_clm_DeliveryCondition_AdditionCharacter As String

    ''' <summary>
    ''' Column header for the surcharge amount; it is one caption, with no net or gross variant
    ''' here.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Zuschlag' ein."),
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DeliveryCondition_AdditionValue As String
        Get
            Return Me._lsv_clm_DeliveryCondition_AdditionValue
        End Get
        Set(value As String)
            Me._lsv_clm_DeliveryCondition_AdditionValue = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Liefer-Art - Zuschlag'
    ''' </summary>
    Private _lsv_clm_DeliveryCondition_AdditionValue As String

    ''' <summary>
    ''' Same #return# convention as the other delete prompts. For example, "Remove this delivery
    ''' condition?#return#This cannot be undone." is returned exactly as stored.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
   System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Liefer-Art - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DeliveryCondition_Delete As String
        Get
            Return Me._msg_DeliveryCondition_Delete
        End Get
        Set(value As String)
            Me._msg_DeliveryCondition_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Liefer-Art - Löschen' + Platzhalter #return# (Umbruch)
    ''' </summary>
    Private _msg_DeliveryCondition_Delete As String

    ''' <summary>
    ''' Uses the same three placeholders as the tariff-number 'already deleted' message, and like
    ''' that one it is stored as a raw template with nothing filled in.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Liefer-Art - Bereits Gelöscht' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
  System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DeliveryCondition_Killed As String
        Get
            Return Me._msg_DeliveryCondition_Killed
        End Get
        Set(value As String)
            Me._msg_DeliveryCondition_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Liefer-Art - Bereits Gelöscht' + Platzhalter #return# (Umbruch), #Zeit# (Uhrzeit des Löschens), #Benutzer# (Benutzer, der den Datensatz gelöscht hat)
    ''' </summary>
    Private _msg_DeliveryCondition_Killed As String

    ''' <summary>
    ''' Unlike the tariff-number region, the 'already present' message here sits in its own category
    ''' and matches its name.
    ''' </summary>
    <System.ComponentModel.Category("DeliveryCondition"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Liefer-Art - Bereits Vorhanden' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch"),
  System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DeliveryCondition_DoubleRecord As String
        Get
            Return Me._msg_DeliveryCondition_DoubleRecord
        End Get
        Set(value As String)
            ' No check that #return# is present; a template without it is stored as given.
            Me._msg_DeliveryCondition_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Liefer-Art - Bereits Vorhanden' + Platzhalter #return# (Umbruch)
    ''' </summary>
    Private _msg_DeliveryCondition_DoubleRecord As String

#End Region

#Region " - Department - "

    ''' <summary>
    ''' The department button caption is TextType, like btn_DeliveryCondition, so button captions
    ''' across the regions share one type.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abteilung' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Department As TextType
        Get
            Return Me._btn_Department
        End Get
        Set(value As TextType)
            Me._btn_Department = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung für die Schaltfläche 'Abteilung'
    ''' </summary>
    Private _btn_Department As TextType

    ''' <summary>
    ''' The main department headline, independent of the register and search headlines below.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Department_Headline As Text
        Get
            Return Me._lbl_Department_Headline
        End Get
        Set(value As Text)
            Me._lbl_Department_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Abteilung - Überschrift'
    ''' </summary>
    Private _lbl_Department_Headline As Text

    ''' <summary>
    ''' Shares its help text with lbl_Department_Headline_Search; only the property names
    ''' distinguish them in the editor. Unlike the delivery-condition region, departments have no
    ''' Selection headline.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Überschrift der Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Department_Headline_Register As Text
        Get
            Return Me._lbl_Department_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_Department_Headline_Register = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Abteilung - Überschrift der Auflistung'
    ''' </summary>
    Private _lbl_Department_Headline_Register As Text

    ''' <summary>
    ''' A separate field from the register headline, so it must be assigned on its own.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Überschrift der Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Department_Headline_Search As Text
        Get
            Return Me._lbl_Department_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_Department_Headline_Search = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Abteilung - Überschrift der Auflistung'
    ''' </summary>
    Private _lbl_Department_Headline_Search As Text

    ''' <summary>
    ''' Named Matchcode, but its editor text presents it as the department's name; the label and
    ''' text box both use this wording.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Name' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Department_Matchcode As Text
        Get
            Return Me._lbl_Department_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_Department_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Labels für 'Abteilung - Name'
    ''' </summary>
    Private _lbl_Department_Matchcode As Text

    ''' <summary>
    ''' The text-box caption for the department name, held apart from the label caption above.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Abteilung - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Department_Matchcode As Text
        Get
            Return Me._txt_Department_Matchcode
        End Get
        Set(value As Text)
            Me._txt_Department_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Abteilung - Name'
    ''' </summary>
    Private _txt_Department_Matchcode As Text

    ''' <summary>
    ''' The list-view caption as Text; its only column header in this region follows as a String.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Abteilung - Auflistung' ein."),
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Department As Text
        Get
            Return Me._lsv_Department
        End Get
        Set(value As Text)
            Me._lsv_Department = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View für 'Abteilung - Auflistung'
    ''' </summary>
    Private _lsv_Department As Text

    ''' <summary>
    ''' The department list has a single configurable column header, the matchcode; unset, it reads
    ''' as Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Abteilung - Matchcode' ein."),
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Department_Matchcode As String
        Get
            Return Me._lsv_clm_Department_Matchcode
        End Get
        Set(value As String)
            Me._lsv_clm_Department_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Abteilung - Matchcode'
    ''' </summary>
    Private _lsv_clm_Department_Matchcode As String

    ''' <summary>
    ''' The department delete prompt, with the same #return# convention; the placeholder is kept in
    ''' the stored text.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
   System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Abteilung - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Department_Delete As String
        Get
            Return Me._msg_Department_Delete
        End Get
        Set(value As String)
            Me._msg_Department_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Abteilung - Löschen' + Platzhalter #return# (Umbruch)
    ''' </summary>
    Private _msg_Department_Delete As String

    ''' <summary>
    ''' The 'already deleted' template with #Zeit# and #Benutzer#. For example, "Deleted by
    ''' #Benutzer# at #Zeit#" reads back unchanged, so values still have to be put into it after
    ''' reading.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Abteilung - Bereits Gelöscht' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
  System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Department_Killed As String
        Get
            Return Me._msg_Department_Killed
        End Get
        Set(value As String)
            Me._msg_Department_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Abteilung - Bereits Gelöscht' + Platzhalter #return# (Umbruch), #Zeit# (Uhrzeit des Löschens), #Benutzer# (Benutzer, der den Datensatz gelöscht hat)
    ''' </summary>
    Private _msg_Department_Killed As String

    ''' <summary>
    ''' The last member of the class: the 'already present' message for departments, stored and
    ''' returned verbatim like the other message templates.
    ''' </summary>
    <System.ComponentModel.Category("Department"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Abteilung - Bereits Vorhanden' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch"),
  System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Department_DoubleRecord As String
        Get
            Return Me._msg_Department_DoubleRecord
        End Get
        Set(value As String)
            Me._msg_Department_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Nachricht für 'Abteilung - Bereits Vorhanden' + Platzhalter #return# (Umbruch)
    ''' </summary>
    Private _msg_Department_DoubleRecord As String

#End Region

#End Region

End Class
