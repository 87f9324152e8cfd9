Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
#Region "Interface"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige MwSt. (Nachkommastellen)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige MwSt. (Nachkommastellen)' ein.")> _
    Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForSalesTax As Text
        Get
            ' With DesignerSerializationVisibility set to Content, designer-generated code does
            ' not assign a new caption through the setter. It writes into the properties of the
            ' object this getter returns, so the getter must hand back an existing instance. If
            ' the stored value is Nothing, that generated code has nothing to write into. The same
            ' applies to every property in this region.
            Return Me._txt_Workflow_Program_NumDigitsAfterDecimalForSalesTax
        End Get
        Set(value As Text)
            ' The value is stored exactly as given, including Nothing. There is no validation and
            ' no change notification, so other code only sees the new caption the next time it
            ' reads the property.
            Me._txt_Workflow_Program_NumDigitsAfterDecimalForSalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Menge (Nachkommastellen)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Menge (Nachkommastellen)' ein.")> _
    Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForLot As Text
        Get
            ' In this name, "Lot" refers to quantity (Menge), as the Description attribute shows.
            ' Search for "Lot", not "Quantity", when looking for the quantity caption.
            Return Me._txt_Workflow_Program_NumDigitsAfterDecimalForLot
        End Get
        Set(value As Text)
            ' The setter stores the reference it receives and nothing else. It does not rebuild or
            ' reformat the caption.
            Me._txt_Workflow_Program_NumDigitsAfterDecimalForLot = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Gewicht (Nachkommastellen)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Gewicht (Nachkommastellen)' ein.")> _
    Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForWeight As Text
        Get
            ' None of these properties has an Implements clause. In Visual Basic, that means they
            ' do not fulfil any member of iLanguage_KanBan, even though the class implements that
            ' interface.
            Return Me._txt_Workflow_Program_NumDigitsAfterDecimalForWeight
        End Get
        Set(value As Text)
            ' The five decimal-place captions for tax, quantity, weight, volume and dimensions are
            ' plain get/set pairs. Each can be overridden on its own without affecting the others.
            Me._txt_Workflow_Program_NumDigitsAfterDecimalForWeight = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Volumen (Nachkommastellen)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Volumen (Nachkommastellen)' ein.")> _
    Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForVolume As Text
        Get
            ' Because the property is Overridable, a subclass can replace this getter. Code that
            ' reads the underscore field directly, as this getter does, bypasses any such
            ' override. Other members should go through the property if overrides are meant to
            ' apply.
            Return Me._txt_Workflow_Program_NumDigitsAfterDecimalForVolume
        End Get
        Set(value As Text)
            ' Storing Nothing here is accepted silently. A later read then returns Nothing for the
            ' volume caption.
            Me._txt_Workflow_Program_NumDigitsAfterDecimalForVolume = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Abmaße (Nachkommastellen)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Abmaße (Nachkommastellen)' ein.")> _
    Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForDimensions As Text
        Get
            ' The Category string "Workflow_Program" has to be spelled exactly the same on every
            ' property here. A property grid groups by that string, so a different spelling would
            ' put the property in a separate group.
            Return Me._txt_Workflow_Program_NumDigitsAfterDecimalForDimensions
        End Get
        Set(value As Text)
            ' "Abmaße" in the description means dimensions. This is the last of the decimal-place
            ' captions before the document type captions begin.
            Me._txt_Workflow_Program_NumDigitsAfterDecimalForDimensions = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Anfrage (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Anfrage (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_RequestCode As Text
        Get
            ' From here on, each document type has three captions in a fixed order: its code
            ' (Kürzel), its start number at program start, and its start number for the following
            ' year. A new document type needs all three, with the suffixes Code, NumberingStart
            ' and NumberingFollowingYear, so that it matches the existing naming.
            Return Me._txt_Workflow_Program_Billing_RequestCode
        End Get
        Set(value As Text)
            ' Only the caption text for the request code field is stored here. The code value that
            ' a user enters on the settings screen is not held in this class.
            Me._txt_Workflow_Program_Billing_RequestCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Anfrage (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Anfrage (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_RequestNumberingStart As Text
        Get
            ' NumberingStart labels the number used when the program starts.
            ' NumberingFollowingYear labels the number used once a new year begins. These are two
            ' different fields on the settings screen, and their captions should not be swapped.
            Return Me._txt_Workflow_Program_Billing_RequestNumberingStart
        End Get
        Set(value As Text)
            ' This setter stores only the caption for the start number field. The start number
            ' itself is not held in this class.
            Me._txt_Workflow_Program_Billing_RequestNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Anfrage (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Anfrage (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_RequestNumberingFollowingYear As Text
        Get
            ' The summary text and the Description attribute carry the same German sentence. The
            ' summary is shown in the code editor, and the Description is shown in a property
            ' grid. When one is edited, the other should be edited to match.
            Return Me._txt_Workflow_Program_Billing_RequestNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_RequestNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Angebot (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Angebot (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_OfferingCode As Text
        Get
            ' "Offering" stands for offer (Angebot). It is the second document type in the Billing
            ' sequence, after request and before order.
            Return Me._txt_Workflow_Program_Billing_OfferingCode
        End Get
        Set(value As Text)
            ' As with the other setters, no event is raised, so a bound label is not told about
            ' the new offer code caption.
            Me._txt_Workflow_Program_Billing_OfferingCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Angebot (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Angebot (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_OfferingNumberingStart As Text
        Get
            Return Me._txt_Workflow_Program_Billing_OfferingNumberingStart
        End Get
        Set(value As Text)
            ' This stores the caption for the offer start number at program start. It is distinct
            ' from the following-year caption below.
            Me._txt_Workflow_Program_Billing_OfferingNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Angebot (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Angebot (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_OfferingNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_Billing_OfferingNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_OfferingNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Auftrag (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Auftrag (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_OrderCode As Text
        Get
            ' "Order" stands for order (Auftrag). Its three captions sit between the offer
            ' captions and the delivery note captions.
            Return Me._txt_Workflow_Program_Billing_OrderCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_OrderCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Auftrag (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Auftrag (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_OrderNumberingStart As Text
        Get
            ' This is the order start number caption at program start. Its following-year
            ' counterpart is the next property.
            Return Me._txt_Workflow_Program_Billing_OrderNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_OrderNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Auftrag (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Auftrag (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_OrderNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_Billing_OrderNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_OrderNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Lieferschein (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Lieferschein (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_DeliveryCode As Text
        Get
            ' "Delivery" stands for delivery note (Lieferschein). It has the same code and
            ' numbering triple as the other Billing document types.
            Return Me._txt_Workflow_Program_Billing_DeliveryCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_DeliveryCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Lieferschein (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Lieferschein (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_DeliveryNumberingStart As Text
        Get
            ' This is the delivery note start number caption at program start. Keep it paired with
            ' the following-year caption that follows.
            Return Me._txt_Workflow_Program_Billing_DeliveryNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_DeliveryNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Lieferschein (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Lieferschein (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_DeliveryNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_Billing_DeliveryNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_DeliveryNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Rechnung (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Rechnung (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_BillCode As Text
        Get
            ' "Bill" stands for invoice (Rechnung). The three invoice captions follow the delivery
            ' note captions.
            Return Me._txt_Workflow_Program_Billing_BillCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_BillCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Rechnung (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Rechnung (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_BillNumberingStart As Text
        Get
            ' This is the invoice start number caption at program start. Its Description text has
            ' to stay in step with the summary above it.
            Return Me._txt_Workflow_Program_Billing_BillNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_BillNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Rechnung (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Rechnung (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_BillNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_Billing_BillNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_BillNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Gutschrift (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Gutschrift (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_CreditCode As Text
        Get
            ' "Credit" stands for credit note (Gutschrift). Its code and numbering captions follow
            ' the same triple as the invoice.
            Return Me._txt_Workflow_Program_Billing_CreditCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_CreditCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Gutschrift (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Gutschrift (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_CreditNumberingStart As Text
        Get
            ' This is the credit note start number caption at program start. Like all the setters,
            ' it accepts Nothing.
            Return Me._txt_Workflow_Program_Billing_CreditNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_CreditNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Gutschrift (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Gutschrift (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_CreditNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_Billing_CreditNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_CreditNumberingFollowingYear = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Retoure (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Retoure (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_RetoureCode As Text
        Get
            ' "Retoure" is kept as written in the property name. The three captions for this type
            ' follow the credit note captions.
            Return Me._txt_Workflow_Program_Billing_RetoureCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_RetoureCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Retoure (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Retoure (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_RetoureNumberingStart As Text
        Get
            ' This is the return start number caption at program start. It is stored without any
            ' check.
            Return Me._txt_Workflow_Program_Billing_RetoureNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_RetoureNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Retoure (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Retoure (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_RetoureNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_Billing_RetoureNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_RetoureNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Kasse (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Kasse (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_BookingCode As Text
        Get
            ' The Description attribute names the till (Kasse) document type for this code. The
            ' two Booking numbering captions below carry their own descriptions; edit each text on
            ' its own property.
            Return Me._txt_Workflow_Program_Billing_BookingCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_BookingCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Bestellung beim Lieferant (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Bestellung beim Lieferant (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_BookingNumberingStart As Text
        Get
            ' The description for this start number names the supplier order (Bestellung beim
            ' Lieferant) type, not the till type named on the code above.
            Return Me._txt_Workflow_Program_Billing_BookingNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_BookingNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Bestellung beim Lieferant (Fakturation)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Bestellung beim Lieferant (Fakturation)' ein.")> _
    Public Overridable Property txt_Workflow_Program_Billing_BookingNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_Billing_BookingNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_Billing_BookingNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Anfrage (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Anfrage (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_RequestCode As Text
        Get
            ' The CommercialAgency captions repeat the Billing pattern for sales agency
            ' (Handelsvertretung), but they are separate properties with their own storage.
            ' Changing a Billing caption never changes the matching CommercialAgency caption. This
            ' group covers request, offer, order and delivery note; the credit note, return and
            ' booking types exist only under Billing.
            Return Me._txt_Workflow_Program_CommercialAgency_RequestCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_RequestCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Anfrage (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Anfrage (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_RequestNumberingStart As Text
        Get
            ' This is the sales agency request start number caption. It is stored separately from
            ' the Billing request start number caption.
            Return Me._txt_Workflow_Program_CommercialAgency_RequestNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_RequestNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Anfrage (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Anfrage (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_RequestNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_CommercialAgency_RequestNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_RequestNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Angebot (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Angebot (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_OfferingCode As Text
        Get
            Return Me._txt_Workflow_Program_CommercialAgency_OfferingCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_OfferingCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Angebot (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Angebot (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_OfferingNumberingStart As Text
        Get
            ' This is the sales agency offer start number caption at program start. It is
            ' independent of the Billing offer caption.
            Return Me._txt_Workflow_Program_CommercialAgency_OfferingNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_OfferingNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Angebot (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Angebot (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_OfferingNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_CommercialAgency_OfferingNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_OfferingNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Auftrag (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Auftrag (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_OrderCode As Text
        Get
            Return Me._txt_Workflow_Program_CommercialAgency_OrderCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_OrderCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Auftrag (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Auftrag (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_OrderNumberingStart As Text
        Get
            ' This is the sales agency order start number caption at program start. Changing it
            ' leaves the Billing order caption as it was.
            Return Me._txt_Workflow_Program_CommercialAgency_OrderNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_OrderNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Auftrag (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Auftrag (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_OrderNumberingFollowingYear As Text
        Get
            Return Me._txt_Workflow_Program_CommercialAgency_OrderNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_OrderNumberingFollowingYear = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Lieferschein (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Lieferschein (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_DeliveryCode As Text
        Get
            Return Me._txt_Workflow_Program_CommercialAgency_DeliveryCode
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_DeliveryCode = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Lieferschein (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Lieferschein (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_DeliveryNumberingStart As Text
        Get
            ' This is the sales agency delivery note start number caption at program start.
            Return Me._txt_Workflow_Program_CommercialAgency_DeliveryNumberingStart
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_DeliveryNumberingStart = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Lieferschein (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    <System.ComponentModel.Category("Workflow_Program")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Lieferschein (Handelsvertretung)' ein.")> _
    Public Overridable Property txt_Workflow_Program_CommercialAgency_DeliveryNumberingFollowingYear As Text
        Get
            ' This is the last property in the Interface region. It closes the sales agency
            ' delivery note triple, so all four agency document types have code, start and
            ' following-year captions.
            Return Me._txt_Workflow_Program_CommercialAgency_DeliveryNumberingFollowingYear
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_CommercialAgency_DeliveryNumberingFollowingYear = value
        End Set
    End Property

#End Region

End Class
