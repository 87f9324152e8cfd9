Option Explicit On
Option Strict On

Imports System.ComponentModel

Partial Public Class LanguageOptions
        Implements iLanguage_KanBan


#Region "TextBox - PlaceHolder"

    ''' <summary>
    ''' Every property in this region passes straight through to its backing field, with no
    ''' validation, trimming or change notification. Nothing and empty strings are stored and
    ''' returned exactly as given. The Category value is the group name the property grid uses, so
    ''' changing it on one property moves that property into a separate group.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Letzter Kontakt - Datum' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LastContactDate_1Normal As String
        Get
            ' The property is Overridable, so code that reads the _Private field directly skips
            ' any override in a derived class. Read through the property when an override must
            ' apply.
            Return Me.Text_TextBoxPlaceHolder_LastContactDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The String properties carry no DesignerSerializationVisibility attribute, so the
            ' default Visible mode applies and designer serialization stores the whole value
            ' through this setter. Logic placed in a String setter would therefore also run when
            ' designer code restores the caption. That differs from the Text properties further
            ' down.
            Me.Text_TextBoxPlaceHolder_LastContactDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' According to the Descriptions, the _1Normal property holds the help caption of a field and
    ''' the _3ToolTipNormal property holds that field's tooltip. They use separate backing fields,
    ''' so setting one never changes the other.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Letzter Kontakt - Datum' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LastContactDate_3ToolTipNormal As String
        Get
            ' In a property grid sorted alphabetically within categories, a caption and its
            ' tooltip list side by side. Their names match up to the suffix, and '1Normal'
            ' precedes '3ToolTipNormal' because '1' precedes '3'.
            Return Me.Text_TextBoxPlaceHolder_LastContactDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' String is immutable, so the stored tooltip cannot change behind this property. Only
            ' another assignment here, or a direct write to the backing field, replaces it.
            Me.Text_TextBoxPlaceHolder_LastContactDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description labels this field 'Letzter Kontakt - Art'. In a grid sorted by name, this
    ''' pair lists before the LastContactDate pair, because LastContactC precedes LastContactD. The
    ''' grid order therefore differs from the declaration order in this file.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Letzter Kontakt - Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LastContactCharacter_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_LastContactCharacter_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_LastContactCharacter_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Letzter Kontakt - Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LastContactCharacter_3ToolTipNormal As String
        Get
            ' A derived class that overrides only this getter changes the tooltip callers see. The
            ' caption getter of the same field still returns its own stored value.
            Return Me.Text_TextBoxPlaceHolder_LastContactCharacter_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_LastContactCharacter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description labels this field 'Letzter Kontakt - Grundart'. LastContactG sorts after
    ''' LastContactD, so a sorted grid shows the three last-contact pairs as Character, then Date,
    ''' then GroundCharacter.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Letzter Kontakt - Grundart' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LastContactGroundCharacter_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_LastContactGroundCharacter_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_LastContactGroundCharacter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip closes the last-contact block: three fields, each with a caption and a tooltip,
    ''' giving six String properties over six separate backing fields.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Letzter Kontakt - Grundart' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LastContactGroundCharacter_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_LastContactGroundCharacter_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_LastContactGroundCharacter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Billing group: CY is the current year, PY1 the first prior year and PY2 the second prior
    ''' year, as the Descriptions state. Each period has its own caption and tooltip pair. Three
    ''' periods times two texts gives six properties for order sums, followed by six more for
    ''' billing sums.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Faktura Auftrags-Nettosumme laufendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_1Normal As String
        Get
            ' No property in this region has an Implements clause, so none of them fulfils a
            ' member of iLanguage_KanBan. Code holding only an interface reference cannot reach
            ' these captions without a cast to LanguageOptions.
            Return Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the CY tooltip. In a sorted grid it follows its caption, and the CY pair comes
    ''' before PY1 and PY2 because 'C' precedes 'P'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Faktura Auftrags-Nettosumme laufendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names the period '1.Vorjahr'. PY1 sorts before PY2 because '1' precedes '2',
    ''' so for the order sums a sorted grid keeps the CY, PY1, PY2 order declared here.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Faktura Auftrags-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Faktura Auftrags-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_3ToolTipNormal_Private

        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the second prior year caption. Neither accessor derives it from the CY entry; each
    ''' period label is set on its own, so a caption naming a concrete year must be kept current by
    ''' whoever assigns it.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Faktura Auftrags-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Faktura Auftrags-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The invoice sums are declared after the order sums, but Billing_BillingSumNet sorts before
    ''' Billing_OrderSumNet because 'B' precedes 'O'. A sorted grid therefore shows the invoice-sum
    ''' captions of this group first.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Faktura Rechnungs-Nettosumme laufendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the invoice-sum tooltip for the current year. Per the Descriptions,
    ''' 'Rechnungs-Nettosumme' marks the invoice sums and 'Auftrags-Nettosumme' marks the order sums
    ''' above.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Faktura Rechnungs-Nettosumme laufendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the invoice sum for the first prior year. The pair keeps the same CY, PY1, PY2
    ''' sequence and the same suffix pattern as the order sums.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Faktura Rechnungs-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Faktura Rechnungs-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last caption of the billing String block. The offering sums that follow switch
    ''' to Text objects and Content serialization.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Faktura Rechnungs-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Faktura Rechnungs-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The offering sums do not use a String pair; each field uses a single Text object. With
    ''' Content visibility, the designer serializer writes the members of the object returned by the
    ''' getter instead of assigning a new instance through the setter. The getter must therefore
    ''' return an instance whenever designer-generated code runs, or setting those members hits a
    ''' Nothing reference.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Faktura Bestell-Nettosumme laufendes Jahr' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Billing_OfferingSumNetCY As Text
        Get
            ' Designer code reads this getter and writes members on the returned object, so the
            ' getter must hand back the same instance on every call. A fresh object on each call
            ' would drop the designer's edits. All txt_ properties sort after all Text_
            ' properties, whether or not the comparison ignores case: 'e' precedes 'x', and 'T'
            ' precedes 't'.
            Return Me._txt_TextBoxPlaceHolder_Billing_OfferingSumNetCY
        End Get
        Set(value As Text)
            ' Designer-generated code for a Content member goes through the getter. Any logic
            ' added to this setter therefore runs only for direct assignments in code.
            Me._txt_TextBoxPlaceHolder_Billing_OfferingSumNetCY = value
        End Set
    End Property

    ''' <summary>
    ''' The Description reads 'Faktura Bestell-Nettosumme 1.Vorjahr'. Unlike the String pairs above,
    ''' there is one property per period here, so the offering sums take three properties in all.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Faktura Bestell-Nettosumme 1.Vorjahr' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY1 As Text
        Get
            Return Me._txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY1
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY1 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the PY2 offering text. Within the txt_ block, the Billing_ entries sort before the
    ''' CommercialAgency_ entries because 'B' precedes 'C'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Faktura Bestell-Nettosumme 2.Vorjahr' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY2 As Text
        Get
            Return Me._txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY2
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY2 = value
        End Set
    End Property

    ''' <summary>
    ''' The commercial agency group mirrors the billing group: the same CY, PY1 and PY2 periods for
    ''' order and billing net sums, each with a caption and tooltip pair.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung Auftrags-Nettosumme laufendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_1Normal As String
        Get
            ' Billing and commercial agency entries share the single TextBoxPlaceHolder category,
            ' so the grid tells them apart only by name. Billing_ precedes CommercialAgency_
            ' alphabetically, so the whole billing block sorts above this one.
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Handelsvertretung Auftrags-Nettosumme laufendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_3ToolTipNormal As String
        Get
            ' This tooltip has a backing field distinct from the billing group's CY tooltip, so
            ' the two groups can carry different texts for the same period.
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung Auftrags-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_1Normal As String
        Get
            ' This is the agency order sum for the first prior year ('1.Vorjahr' in the
            ' Description). As in the billing group, PY1 and PY2 are plain labels with no link to
            ' the CY entry.
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Handelsvertretung Auftrags-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung Auftrags-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_1Normal As String
        Get
            ' This is the agency order sum for the second prior year. Together with its tooltip
            ' below, it completes the order-sum properties of this group.
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Handelsvertretung Auftrags-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The agency invoice-sum captions start here. As in the billing group, a sorted grid shows
    ''' CommercialAgency_BillingSumNet entries before CommercialAgency_OrderSumNet entries, although
    ''' they are declared later.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung Rechnungs-Nettosumme lRgendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Handelsvertretung Rechnungs-Nettosumme lRgendes Jahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the agency invoice sum for the first prior year. Its caption and tooltip keep the
    ''' 1Normal and 3ToolTipNormal suffixes, so they stay adjacent in a sorted grid.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung Rechnungs-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Handelsvertretung Rechnungs-Nettosumme 1.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the agency invoice sum for the second prior year. It is the last String pair before
    ''' the commission Text objects.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung Rechnungs-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Handelsvertretung Rechnungs-Nettosumme 2.Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The agency commission texts are six Text objects: CY, PY1 and PY2 for orders, then the same
    ''' three periods for invoices. They follow the same Content serialization rule as the offering
    ''' sums.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung - Agentur-Provision - Laufende Jahr - (Auftrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_CY As Text
        Get
            ' A derived class may override this getter. Designer code then writes members on
            ' whatever instance the override returns, and the backing field here stays untouched
            ' unless the override uses it.
            Return Me._txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_CY
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_CY = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung - Agentur-Provision - 1.Vorjahr - (Auftrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY1 As Text
        Get
            ' This is the order-based commission for the first prior year. In a sorted grid,
            ' BillingSumAgencyProvision entries come before OrderSumAgencyProvision entries
            ' because 'B' precedes 'O', which reverses the order declared here.
            Return Me._txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY1
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY1 = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung - Agentur-Provision - 2.Vorjahr - (Auftrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY2 As Text
        Get
            ' This is the order-based commission for the second prior year. It ends the order half
            ' of the commission texts.
            Return Me._txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY2
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY2 = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the invoice-based commission texts. The three order-based entries above keep the
    ''' same period order: CY, then PY1, then PY2.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung - Agentur-Provision - Laufende Jahr - (Rechnung)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_CY As Text
        Get
            Return Me._txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_CY
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_CY = value
        End Set
    End Property

    ''' <summary>
    ''' This is the invoice-based commission for the first prior year. Within the commission block,
    ''' AgencyProvision_PY1 sorts after AgencyProvision_CY because 'C' precedes 'P'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung - Agentur-Provision - 1.Vorjahr - (Rechnung)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY1 As Text
        Get
            Return Me._txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY1
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY1 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the invoice-based commission for the second prior year, and the last Text property
    ''' of the commercial agency group.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Handelsvertretung - Agentur-Provision - 2.Vorjahr - (Rechnung)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY2 As Text
        Get
            Return Me._txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY2
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY2 = value
        End Set
    End Property

    ''' <summary>
    ''' The reminder fields for date/time, origin and kind each have a caption and tooltip pair. The
    ''' reminder title further down uses a Text object instead.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Wiedervorlage - Datum/Zeit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ReminderDateTime_1Normal As String
        Get
            ' The Description reads 'Wiedervorlage - Datum/Zeit'. In a sorted grid,
            ' ReminderCharacter precedes ReminderDateTime, which precedes ReminderGroundCharacter
            ' ('C', 'D', 'G'). That is the same sequence as the last-contact trio.
            Return Me.Text_TextBoxPlaceHolder_ReminderDateTime_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_ReminderDateTime_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Wiedervorlage - Datum/Zeit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ReminderDateTime_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_ReminderDateTime_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_ReminderDateTime_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description reads 'Wiedervorlage - Herkunft'. The name reuses the GroundCharacter
    ''' segment of the last-contact pair, yet the two pairs use separate backing fields and never
    ''' share values.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Wiedervorlage - Herkunft' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ReminderGroundCharacter_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_ReminderGroundCharacter_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_ReminderGroundCharacter_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Wiedervorlage - Herkunft' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ReminderGroundCharacter_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_ReminderGroundCharacter_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_ReminderGroundCharacter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description reads 'Wiedervorlage - Art'. This is the third reminder String pair:
    ''' declared last, but listed first in a sorted grid.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Wiedervorlage - Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ReminderCharacter_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_ReminderCharacter_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_ReminderCharacter_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Wiedervorlage - Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ReminderCharacter_3ToolTipNormal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_ReminderCharacter_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.Text_TextBoxPlaceHolder_ReminderCharacter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Content rule of the other Text properties applies here too: the getter must return an
    ''' instance before designer code sets its members.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Wiedervorlage - Titel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_ReminderTitle As Text
        Get
            ' The getter creates nothing on demand. An instance has to be assigned beforehand,
            ' through the setter or its backing field, or the designer's member writes fail on
            ' Nothing.
            Return Me._txt_TextBoxPlaceHolder_ReminderTitle
        End Get
        Set(value As Text)
            Me._txt_TextBoxPlaceHolder_ReminderTitle = value
        End Set
    End Property

    ''' <summary>
    ''' The Description reads 'Aktuelle Jahreszahl'. Only a caption property is declared for this
    ''' field in this region. Sorted by name, CurrentYear falls after CommercialAgency ('o' before
    ''' 'u') and before LastContact, so it sits between those blocks in the grid.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Aktuelle Jahreszahl' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CurrentYear_1Normal As String
        Get
            Return Me.Text_TextBoxPlaceHolder_CurrentYear_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' A caption added after this property needs the same Category attribute to appear in
            ' this grid group. Its Description text becomes the help the grid shows for the
            ' selected property.
            Me.Text_TextBoxPlaceHolder_CurrentYear_1Normal_Private = value
        End Set
    End Property

#End Region

End Class
