' Holds the designer-editable captions and messages of LanguageOptions_English for the customs
' tariff number import form and for the delivery condition, dispatch and document note modules,
' each as an override of a LanguageOptions property. Every property passes straight through to a
' field named like it with a leading underscore: the getter returns that field and the setter
' stores the incoming value unchanged, with no validation, event or other side effect. The
' attributes serve a PropertyGrid-style editor. Category groups entries by module, Description
' supplies the German help text, and DesignerSerializationVisibility.Content tells the designer
' serializer to write out an object's contents rather than its reference. The property type
' follows the control kind: TextType for module buttons, Text for labels, text boxes, radio
' buttons and list views, and String for the form caption, list column headers and messages.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English : Inherits LanguageOptions

#Region "Modules"

#Region "CustomsTariffNumber"

#Region "Interface"

#Region "Properties"

    ''' <summary>
    ''' This is the only property here filed under the CustomsTariffNumber category, and its
    ''' description calls it the caption of the form for the customs tariff number import
    ''' (reconciliation). It is typed String rather than Text, so it carries one plain caption.
    ''' </summary>
    <Category("CustomsTariffNumber"),
    Description("Hier geben Sie die Beschreibung eines Forms für 'Zolltarifnummer - Import (Abgleich)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property frm_CustomsTariffNumber_Interface() As String
        Get
            ' Returns the last value assigned, or the field's initial value if nothing was ever
            ' assigned; nothing here falls back to a default caption.
            Return _frm_CustomsTariffNumber_Interface
        End Get
        Set(ByVal value As String)
            ' Stores the value as given. Nothing and empty strings are accepted, and no change
            ' notification is raised, so anything already showing the old caption is not told
            ' about the new one.
            _frm_CustomsTariffNumber_Interface = value
        End Set
    End Property

#End Region

#End Region

#End Region

#Region "DeliveryCondition"

#Region "Module"

#Region "Properties"

    ''' <summary>
    ''' The delivery condition button is typed TextType, unlike the Text-typed labels. btn_Dispatch
    ''' and btn_DocumentNote use the same type, so all three module buttons share it.
    ''' </summary>
    <Category("DeliveryCondition"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Liefer-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_DeliveryCondition As TextType
        Get
            Return _btn_DeliveryCondition
        End Get
        Set(ByVal value As TextType)
            ' Like every setter in this class, it assigns without checks, so a Nothing here
            ' reaches whatever later reads btn_DeliveryCondition.
            _btn_DeliveryCondition = value
        End Set
    End Property

#End Region

#End Region

#Region "Register"

#Region "Properties"

    ''' <summary>
    ''' This is the main heading of the delivery condition register. The _Register, _Search and
    ''' _Selection variants that follow are separate entries, and setting this one does not fill
    ''' them.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_Headline As Text
        Get
            Return _lbl_DeliveryCondition_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_Headline = value
        End Set
    End Property

#End Region

#End Region

#Region "Search"

#Region "Properties"

    ''' <summary>
    ''' The _Register, _Search and _Selection heading entries all carry the same description, the
    ''' heading of the listing. In the grid's help pane only the property name tells the three
    ''' apart, so renaming them needs care.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_Headline_Register As Text
        Get
            Return _lbl_DeliveryCondition_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' This is the search-view variant of the listing heading. It is stored independently of
    ''' lbl_DeliveryCondition_Headline_Register even though both share one description.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_Headline_Search As Text
        Get
            Return _lbl_DeliveryCondition_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' This is the selection-view variant of the listing heading. Dispatch has a matching
    ''' lbl_Dispatch_Headline_Selection, while DocumentNote stops at _Register and _Search.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_Headline_Selection As Text
        Get
            Return _lbl_DeliveryCondition_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_Headline_Selection = value
        End Set
    End Property

#End Region

#End Region

#Region "Details"

#Region "Properties"

    ''' <summary>
    ''' Matchcode and FreeBorder_NetSum each have both a lbl_ and a txt_ entry with the same suffix.
    ''' If one of a pair is renamed or re-described, its partner should change with it.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_Matchcode As Text
        Get
            Return _lbl_DeliveryCondition_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This label caption is for the delivery free limit. The property name marks the amount as a
    ''' net sum, and txt_DeliveryCondition_FreeBorder_NetSum is its text-box counterpart.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Liefer-Freigrenze' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_FreeBorder_NetSum As Text
        Get
            Return _lbl_DeliveryCondition_FreeBorder_NetSum
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_FreeBorder_NetSum = value
        End Set
    End Property

    ''' <summary>
    ''' This label captions the choice of surcharge kind, percent or sum. The two options get their
    ''' own captions from rad_DeliveryCondition_Addition_Percent and
    ''' rad_DeliveryCondition_Addition_Sum.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Zuschlag-Art (Prozent oder Summe)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_AdditionCharacter As Text
        Get
            Return _lbl_DeliveryCondition_AdditionCharacter
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_AdditionCharacter = value
        End Set
    End Property

    ''' <summary>
    ''' One label covers the surcharge value, while the inputs are split by kind into
    ''' txt_DeliveryCondition_AdditionPercent and txt_DeliveryCondition_AdditionSumNet. Changing
    ''' this caption therefore affects the heading of both input variants.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Liefer-Zuschlag - Wert' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_AdditionValue As Text
        Get
            Return _lbl_DeliveryCondition_AdditionValue
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_AdditionValue = value
        End Set
    End Property

    ''' <summary>
    ''' This label captions the gross surcharge sum. Its text-box partner is
    ''' txt_DeliveryCondition_AdditionSumGross, even though the suffixes differ (CurrencyGross
    ''' against SumGross).
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Liefer-Art - Liefer-Zuschlag - Summe (Brutto)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DeliveryCondition_AdditionCurrencyGross As Text
        Get
            Return _lbl_DeliveryCondition_AdditionCurrencyGross
        End Get
        Set(ByVal value As Text)
            _lbl_DeliveryCondition_AdditionCurrencyGross = value
        End Set
    End Property

    ''' <summary>
    ''' The txt_ entries hold the caption of a text box, per their descriptions, not the value a
    ''' user types. They are typed Text, the same as the labels.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_DeliveryCondition_Matchcode As Text
        Get
            Return _txt_DeliveryCondition_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_DeliveryCondition_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the delivery free limit and is the partner of
    ''' lbl_DeliveryCondition_FreeBorder_NetSum.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Freigrenze' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_DeliveryCondition_FreeBorder_NetSum As Text
        Get
            Return _txt_DeliveryCondition_FreeBorder_NetSum
        End Get
        Set(ByVal value As Text)
            _txt_DeliveryCondition_FreeBorder_NetSum = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption used when the surcharge is given as a percentage, one of the
    ''' two inputs labelled by lbl_DeliveryCondition_AdditionValue.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Prozent)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_DeliveryCondition_AdditionPercent As Text
        Get
            Return _txt_DeliveryCondition_AdditionPercent
        End Get
        Set(ByVal value As Text)
            _txt_DeliveryCondition_AdditionPercent = value
        End Set
    End Property

    ''' <summary>
    ''' This is the net-sum surcharge text box and the counterpart of
    ''' txt_DeliveryCondition_AdditionPercent. Its gross partner is
    ''' txt_DeliveryCondition_AdditionSumGross.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Wert' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_DeliveryCondition_AdditionSumNet As Text
        Get
            Return _txt_DeliveryCondition_AdditionSumNet
        End Get
        Set(ByVal value As Text)
            _txt_DeliveryCondition_AdditionSumNet = value
        End Set
    End Property

    ''' <summary>
    ''' This is the gross-sum text-box caption. It sits beside the net entry, so a layout showing
    ''' both needs both captions set.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Liefer-Art - Liefer-Zuschlag - Summe (Brutto)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_DeliveryCondition_AdditionSumGross As Text
        Get
            Return _txt_DeliveryCondition_AdditionSumGross
        End Get
        Set(ByVal value As Text)
            _txt_DeliveryCondition_AdditionSumGross = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption of the percentage radio button in the surcharge-kind choice.
    ''' rad_DeliveryCondition_Addition_Sum below is the other option.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Liefer-Art - Zuschlag-Art - Prozentual' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_DeliveryCondition_Addition_Percent As Text
        Get
            Return _rad_DeliveryCondition_Addition_Percent
        End Get
        Set(ByVal value As Text)
            _rad_DeliveryCondition_Addition_Percent = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption of the sum radio button, the second of the two surcharge-kind options.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Liefer-Art - Zuschlag-Art - Summe' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_DeliveryCondition_Addition_Sum As Text
        Get
            Return _rad_DeliveryCondition_Addition_Sum
        End Get
        Set(ByVal value As Text)
            _rad_DeliveryCondition_Addition_Sum = value
        End Set
    End Property

#End Region

#End Region

#Region "ListView"

#Region "Properties"

    ''' <summary>
    ''' The list view itself is typed Text, while its column headers below are plain String, so the
    ''' two kinds of entry cannot be assigned to each other directly.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des List-View für 'Liefer-Art - Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_DeliveryCondition As Text
        Get
            Return _lsv_DeliveryCondition
        End Get
        Set(ByVal value As Text)
            _lsv_DeliveryCondition = value
        End Set
    End Property

    ''' <summary>
    ''' The delivery condition listing has four column captions (Matchcode, FreeBorder,
    ''' AdditionCharacter, AdditionValue), while the dispatch listing has only Matchcode.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_DeliveryCondition_Matchcode As String
        Get
            Return _lsv_clm_DeliveryCondition_Matchcode
        End Get
        Set(ByVal value As String)
            _lsv_clm_DeliveryCondition_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column caption for the free limit. Unlike the label and text box, the name drops
    ''' the NetSum suffix.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Freigrenze' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_DeliveryCondition_FreeBorder As String
        Get
            Return _lsv_clm_DeliveryCondition_FreeBorder
        End Get
        Set(ByVal value As String)
            _lsv_clm_DeliveryCondition_FreeBorder = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column caption for the surcharge kind, matching the choice captioned by
    ''' lbl_DeliveryCondition_AdditionCharacter.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Zuschlag-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_DeliveryCondition_AdditionCharacter As String
        Get
            Return _lsv_clm_DeliveryCondition_AdditionCharacter
        End Get
        Set(ByVal value As String)
            _lsv_clm_DeliveryCondition_AdditionCharacter = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column caption for the surcharge value. A single column covers both percent and
    ''' sum entries.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Liefer-Art - Zuschlag' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_DeliveryCondition_AdditionValue As String
        Get
            Return _lsv_clm_DeliveryCondition_AdditionValue
        End Get
        Set(ByVal value As String)
            _lsv_clm_DeliveryCondition_AdditionValue = value
        End Set
    End Property

#End Region

#End Region

#Region "Messages"

#Region "Properties"

    ''' <summary>
    ''' This is the delete message. Its description names #return# as the line-break placeholder,
    ''' and the text is stored here with the placeholder untouched.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Nachricht für 'Liefer-Art - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_DeliveryCondition_Delete As String
        Get
            Return _msg_DeliveryCondition_Delete
        End Get
        Set(ByVal value As String)
            _msg_DeliveryCondition_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This is the already-deleted message. Its description lists #return# for a line break, #Zeit#
    ''' for the deletion date and time, and #Benutzer# for the user who deleted the record. This
    ''' property only stores the template and replaces none of them.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Nachricht für 'Liefer-Art - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_DeliveryCondition_Killed As String
        Get
            Return _msg_DeliveryCondition_Killed
        End Get
        Set(ByVal value As String)
            _msg_DeliveryCondition_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the already-exists (duplicate record) message, for which only #return# is documented
    ''' as a placeholder.
    ''' </summary>
    <Category("DeliveryCondition"),
     Description("Hier geben Sie die Nachricht für 'Liefer-Art - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_DeliveryCondition_DoubleRecord As String
        Get
            Return _msg_DeliveryCondition_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' The setter stores the template verbatim, so a misspelled placeholder is kept as
            ' typed.
            _msg_DeliveryCondition_DoubleRecord = value
        End Set
    End Property

#End Region

#End Region

#End Region

#Region "Dispatch"

#Region "Module"

#Region "Properties"

    ''' <summary>
    ''' Dispatch follows the same layout as DeliveryCondition: button, headline, three listing
    ''' headings, details, list view and messages, all under the Dispatch category.
    ''' </summary>
    <Category("Dispatch"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Versand-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Dispatch As TextType
        Get
            Return _btn_Dispatch
        End Get
        Set(ByVal value As TextType)
            _btn_Dispatch = value
        End Set
    End Property

#End Region

#End Region

#Region "Register"

#Region "Properties"

    ''' <summary>
    ''' This is the main heading of the dispatch register, kept separate from the listing headings
    ''' that follow.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_Headline As Text
        Get
            Return _lbl_Dispatch_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_Headline = value
        End Set
    End Property

#End Region

#End Region

#Region "Search"

#Region "Properties"

    ''' <summary>
    ''' The _Register, _Search and _Selection dispatch headings again share one description text, so
    ''' only the property name identifies each.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_Headline_Register As Text
        Get
            Return _lbl_Dispatch_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_Headline_Register = value
        End Set
    End Property

    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_Headline_Search As Text
        Get
            Return _lbl_Dispatch_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_Headline_Search = value
        End Set
    End Property

    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_Headline_Selection As Text
        Get
            Return _lbl_Dispatch_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_Headline_Selection = value
        End Set
    End Property

#End Region

#End Region

#Region "Details"

#Region "Properties"

    ''' <summary>
    ''' Dispatch details form four lbl_/txt_ pairs: Matchcode, Info, ShippingDate and ChargeNumber.
    ''' Each pair should be kept in step.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_Matchcode As Text
        Get
            Return _lbl_Dispatch_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This label captions the free-text info field of a dispatch type. txt_Dispatch_Info is its
    ''' partner.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_Info As Text
        Get
            Return _lbl_Dispatch_Info
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This holds a caption, typed Text, for the shipping date field, not a date value, so nothing
    ''' here parses or formats dates.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Versand-Datum' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_ShippingDate As Text
        Get
            Return _lbl_Dispatch_ShippingDate
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_ShippingDate = value
        End Set
    End Property

    ''' <summary>
    ''' This is the charge-number label, which its description explains as a parcel number or
    ''' similar.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Charge-Nummer (Paketnummer o.a.)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Dispatch_ChargeNumber As Text
        Get
            Return _lbl_Dispatch_ChargeNumber
        End Get
        Set(ByVal value As Text)
            _lbl_Dispatch_ChargeNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the dispatch matchcode. lbl_Dispatch_Matchcode is its
    ''' partner.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Dispatch_Matchcode As Text
        Get
            Return _txt_Dispatch_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_Dispatch_Matchcode = value
        End Set
    End Property

    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Dispatch_Info As Text
        Get
            Return _txt_Dispatch_Info
        End Get
        Set(ByVal value As Text)
            _txt_Dispatch_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the shipping date. As with the other txt_ entries, it is
    ''' the caption and not the entered value.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Versand-Datum' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Dispatch_ShippingDate As Text
        Get
            Return _txt_Dispatch_ShippingDate
        End Get
        Set(ByVal value As Text)
            _txt_Dispatch_ShippingDate = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the charge (parcel) number, closing the four details pairs.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Charge-Nummer (Paketnummer o.a.)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Dispatch_ChargeNumber As Text
        Get
            Return _txt_Dispatch_ChargeNumber
        End Get
        Set(ByVal value As Text)
            _txt_Dispatch_ChargeNumber = value
        End Set
    End Property

#End Region

#End Region

#Region "ListView"

#Region "Properties"

    ''' <summary>
    ''' This is the dispatch list view caption. Only a single column caption,
    ''' lsv_clm_Dispatch_Matchcode, goes with it.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des List-View für 'Versand-Art - Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Dispatch As Text
        Get
            Return _lsv_Dispatch
        End Get
        Set(ByVal value As Text)
            _lsv_Dispatch = value
        End Set
    End Property

    <Category("Dispatch"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Versand-Art - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Dispatch_Matchcode As String
        Get
            Return _lsv_clm_Dispatch_Matchcode
        End Get
        Set(ByVal value As String)
            _lsv_clm_Dispatch_Matchcode = value
        End Set
    End Property

#End Region

#End Region

#Region "Messages"

#Region "Properties"

    ''' <summary>
    ''' This is the dispatch delete message, with #return# documented as the line-break placeholder.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Nachricht für 'Versand-Art - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Dispatch_Delete As String
        Get
            Return _msg_Dispatch_Delete
        End Get
        Set(ByVal value As String)
            _msg_Dispatch_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This is the dispatch already-deleted message. It documents the same #return#, #Zeit# and
    ''' #Benutzer# placeholders as its delivery condition counterpart, stored unreplaced.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Nachricht für 'Versand-Art - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Dispatch_Killed As String
        Get
            Return _msg_Dispatch_Killed
        End Get
        Set(ByVal value As String)
            _msg_Dispatch_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the dispatch duplicate-record message, with only #return# documented.
    ''' </summary>
    <Category("Dispatch"),
     Description("Hier geben Sie die Nachricht für 'Versand-Art - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Dispatch_DoubleRecord As String
        Get
            Return _msg_Dispatch_DoubleRecord
        End Get
        Set(ByVal value As String)
            _msg_Dispatch_DoubleRecord = value
        End Set
    End Property

#End Region

#End Region

#End Region

#Region "DocumentNote"

#Region "Module"

#Region "Properties"

    ''' <summary>
    ''' This is the document note button, again typed TextType like the other module buttons, under
    ''' its own DocumentNote category.
    ''' </summary>
    <Category("DocumentNote"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Merkmal' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_DocumentNote As TextType
        Get
            Return _btn_DocumentNote
        End Get
        Set(ByVal value As TextType)
            _btn_DocumentNote = value
        End Set
    End Property

#End Region

#End Region

#Region "Register"

#Region "Properties"

    ''' <summary>
    ''' This is the main heading of the document note register.
    ''' </summary>
    <Category("DocumentNote"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DocumentNote_Headline As Text
        Get
            Return _lbl_DocumentNote_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_DocumentNote_Headline = value
        End Set
    End Property

#End Region

#End Region

#Region "Search"

#Region "Properties"

    ''' <summary>
    ''' The document note has _Register and _Search listing headings that share one description, and
    ''' unlike the other two groups it has no _Selection heading among these members.
    ''' </summary>
    <Category("DocumentNote"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DocumentNote_Headline_Register As Text
        Get
            Return _lbl_DocumentNote_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_DocumentNote_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' This is the search-view listing heading for document notes and the last entry of the class
    ''' here.
    ''' </summary>
    <Category("DocumentNote"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift der Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_DocumentNote_Headline_Search As Text
        Get
            Return _lbl_DocumentNote_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_DocumentNote_Headline_Search = value
        End Set
    End Property

#End Region

#End Region

#End Region

#End Region

End Class
