' Holds the captions and messages for a set of user-interface elements: labels, radio buttons, a
' list view and its column, message text, headline labels and tooltips. Each entry is a public
' overridable property over a private backing field, with attributes that control how it appears
' in a property grid and how a designer serializes it. The Category attribute sorts the entries
' into groups. The Description attribute gives the German hint an editor sees. The properties in
' the second region keep their previous value when assigned Nothing, while the properties before
' that region store whatever they receive, Nothing included.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Main_Document_DunningInfo"

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter0Date As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter0Costs As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter1Date As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter1Costs As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter2Date As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter2Costs As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter3Date As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningLetter3Costs As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_AdvocatDate As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_AdvocatCosts As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_SectionDate As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_AdjustDate As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_AdjustSum As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_AdjustInfo As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_DunningInfo As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_ConsiderationReductionDate As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_ConsiderationReductionSum As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_ConsiderationReductionInfo As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_CashingDate As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_CashingInfo As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_InstallmentPayerDate As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_InstallmentPayerInfo As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_ClarificationCaseDate As Text

    ''' <summary>
    ''' Child-Textfeld
    ''' </summary>
    Private _txt_Main_Document_DunningInfo_ClarificationCaseInfo As Text

    ''' <summary>
    ''' Every property in this region follows one pattern: a Text-typed getter and setter over the
    ''' matching backing field declared above. Category "Main_Document_DunningInfo" groups them in
    ''' the grid. DesignerSerializationVisibility.Content tells the designer to serialize the
    ''' contents of the Text object rather than replace the reference. The index in the name does
    ''' not match the reminder count: per its description, index 0 is the account-statement stage,
    ''' not a reminder.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Kontoauszug-Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter0Date As Text
        Get
            ' The backing field is a reference type and has no initializer, so this getter returns
            ' Nothing until a value has been assigned.
            Return _txt_Main_Document_DunningInfo_DunningLetter0Date
        End Get
        Set(ByVal value As Text)
            ' No Nothing check here, unlike the interface region further down, so assigning
            ' Nothing clears the caption.
            _txt_Main_Document_DunningInfo_DunningLetter0Date = value
        End Set
    End Property

    ''' <summary>
    ''' The stages come in Date/Costs pairs. This is the costs half of stage 0, which is the
    ''' account-statement stage, not the first reminder.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Kontoauszug-Kosten' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter0Costs As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningLetter0Costs
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningLetter0Costs = value
        End Set
    End Property

    ''' <summary>
    ''' Index 1 here is the first reminder, so the caption shown for index n is the n-th reminder's
    ''' date. For example, index 2 is the second reminder.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - 1. Mahnung Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter1Date As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningLetter1Date
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningLetter1Date = value
        End Set
    End Property

    ''' <summary>
    ''' Costs half of the first-reminder pair. The same pattern repeats for indexes 2 and 3 below,
    ''' four Date/Costs pairs in all (0 to 3).
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - 1. Mahnung Kosten' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter1Costs As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningLetter1Costs
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningLetter1Costs = value
        End Set
    End Property

    ''' <summary>
    ''' Date caption for the second reminder, paired with DunningLetter2Costs just below.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - 2. Mahnung Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter2Date As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningLetter2Date
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningLetter2Date = value
        End Set
    End Property

    ''' <summary>
    ''' Costs caption for the second reminder. Changing the index in one half of a pair without the
    ''' other breaks the Date/Costs correspondence that the names imply.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - 2. Mahnung Kosten' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter2Costs As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningLetter2Costs
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningLetter2Costs = value
        End Set
    End Property

    ''' <summary>
    ''' Date caption for the third reminder, the last numbered stage in this region.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - 3. Mahnung Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter3Date As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningLetter3Date
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningLetter3Date = value
        End Set
    End Property

    ''' <summary>
    ''' Costs caption for the third reminder, closing the four numbered Date/Costs pairs.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - 3. Mahnung Kosten' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningLetter3Costs As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningLetter3Costs
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningLetter3Costs = value
        End Set
    End Property

    ''' <summary>
    ''' After the numbered reminders, the advocate stage uses the same Date/Costs pairing. Its
    ''' description refers to a lawyer rather than a numbered reminder.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Rechtsanwalt Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_AdvocatDate As Text
        Get
            Return _txt_Main_Document_DunningInfo_AdvocatDate
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_AdvocatDate = value
        End Set
    End Property

    ''' <summary>
    ''' Costs half of the advocate pair.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Rechtsanwalt Kosten' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_AdvocatCosts As Text
        Get
            Return _txt_Main_Document_DunningInfo_AdvocatCosts
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_AdvocatCosts = value
        End Set
    End Property

    ''' <summary>
    ''' The property name says Section, but its description labels the caption as the title date.
    ''' Editors see the description text in the grid, while code refers to it by this name.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Titel Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_SectionDate As Text
        Get
            Return _txt_Main_Document_DunningInfo_SectionDate
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_SectionDate = value
        End Set
    End Property

    ''' <summary>
    ''' Starts a Date/Sum/Info triplet for the written-off invoice. Unlike the reminder pairs, this
    ''' stage carries an amount and a free-text field instead of costs.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Rechnung ausgebucht' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_AdjustDate As Text
        Get
            Return _txt_Main_Document_DunningInfo_AdjustDate
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_AdjustDate = value
        End Set
    End Property

    ''' <summary>
    ''' Sum caption of the write-off triplet.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Rechnung ausgebucht Summe' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_AdjustSum As Text
        Get
            Return _txt_Main_Document_DunningInfo_AdjustSum
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_AdjustSum = value
        End Set
    End Property

    ''' <summary>
    ''' Info caption of the write-off triplet.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Ausgebucht-Info' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_AdjustInfo As Text
        Get
            Return _txt_Main_Document_DunningInfo_AdjustInfo
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_AdjustInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The name repeats DunningInfo twice because the region prefix and the field part coincide.
    ''' Per its description it captions the dunning-info text field, not the region as a whole.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Rechnung mahnen - Mahninfo' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_DunningInfo As Text
        Get
            Return _txt_Main_Document_DunningInfo_DunningInfo
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_DunningInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Another Date/Sum/Info triplet, this time for the consideration reduction, laid out like the
    ''' Adjust triplet above.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Entgeltminderung-Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_ConsiderationReductionDate As Text
        Get
            Return _txt_Main_Document_DunningInfo_ConsiderationReductionDate
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_ConsiderationReductionDate = value
        End Set
    End Property

    ''' <summary>
    ''' Sum caption of the consideration-reduction triplet.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Entgeltminderung-Summe' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_ConsiderationReductionSum As Text
        Get
            Return _txt_Main_Document_DunningInfo_ConsiderationReductionSum
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_ConsiderationReductionSum = value
        End Set
    End Property

    ''' <summary>
    ''' Info caption of the consideration-reduction triplet.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Entgeltminderung-Info' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_ConsiderationReductionInfo As Text
        Get
            Return _txt_Main_Document_DunningInfo_ConsiderationReductionInfo
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_ConsiderationReductionInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The cashing stage has only a Date/Info pair, with no sum or costs caption.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Inkasso-Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_CashingDate As Text
        Get
            Return _txt_Main_Document_DunningInfo_CashingDate
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_CashingDate = value
        End Set
    End Property

    ''' <summary>
    ''' Info half of the cashing pair.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Inkasso-Info' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_CashingInfo As Text
        Get
            Return _txt_Main_Document_DunningInfo_CashingInfo
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_CashingInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The installment-payer stage also uses a Date/Info pair.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Ratenzahler-Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_InstallmentPayerDate As Text
        Get
            Return _txt_Main_Document_DunningInfo_InstallmentPayerDate
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_InstallmentPayerDate = value
        End Set
    End Property

    ''' <summary>
    ''' Info half of the installment-payer pair.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Ratenzahler-Info' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_InstallmentPayerInfo As Text
        Get
            Return _txt_Main_Document_DunningInfo_InstallmentPayerInfo
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_InstallmentPayerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Date/Info pair for a clarification case. Do not confuse it with
    ''' msg_Main_Document_DunningInfo_ClarificationCaseInfo further down, which is a String message,
    ''' not a Text caption.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Klärungsfall-Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_ClarificationCaseDate As Text
        Get
            Return _txt_Main_Document_DunningInfo_ClarificationCaseDate
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_ClarificationCaseDate = value
        End Set
    End Property

    ''' <summary>
    ''' Last Text caption inside the region. The members after it are declared outside the region,
    ''' each with its backing field next to its property.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnstatus - Klärungsfall-Info' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DunningInfo_ClarificationCaseInfo As Text
        Get
            Return _txt_Main_Document_DunningInfo_ClarificationCaseInfo
        End Get
        Set(ByVal value As Text)
            _txt_Main_Document_DunningInfo_ClarificationCaseInfo = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' From here on each backing field sits directly above its property instead of in a block at
    ''' the top. This changes nothing at runtime.
    ''' </summary>
    Private _rad_Main_Document_DunningInfo_CashingGround_None As Text

    ''' <summary>
    ''' These four radio-button captions use Category "Main_Document", not
    ''' "Main_Document_DunningInfo". The property grid therefore lists them in a different group
    ''' from the dunning text fields, even though their names share the prefix.
    ''' </summary>
    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Mahnstatus - Inkasso-Grund - kein' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_DunningInfo_CashingGround_None As Text
        Get
            ' Returns Nothing until assigned, because the field has no initializer.
            Return _rad_Main_Document_DunningInfo_CashingGround_None
        End Get
        Set(ByVal value As Text)
            ' Stores any value, Nothing included, like the dunning text-field captions.
            _rad_Main_Document_DunningInfo_CashingGround_None = value
        End Set
    End Property

    ''' <summary>
    ''' Second of the four cashing-ground options. Each option is its own property, so adding an
    ''' option means adding both a field and a property.
    ''' </summary>
    Private _rad_Main_Document_DunningInfo_CashingGround_NotPayer As Text

    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Mahnstatus - Inkasso-Grund - Nichtzahler' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_DunningInfo_CashingGround_NotPayer As Text
        Get
            Return _rad_Main_Document_DunningInfo_CashingGround_NotPayer
        End Get
        Set(ByVal value As Text)
            _rad_Main_Document_DunningInfo_CashingGround_NotPayer = value
        End Set
    End Property

    ''' <summary>
    ''' Third cashing-ground option, in the same "Main_Document" category.
    ''' </summary>
    Private _rad_Main_Document_DunningInfo_CashingGround_Insolvency As Text

    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Mahnstatus - Inkasso-Grund - Insolvent' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_DunningInfo_CashingGround_Insolvency As Text
        Get
            Return _rad_Main_Document_DunningInfo_CashingGround_Insolvency
        End Get
        Set(ByVal value As Text)
            _rad_Main_Document_DunningInfo_CashingGround_Insolvency = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth cashing-ground option, in the same grid group as the other three.
    ''' </summary>
    Private _rad_Main_Document_DunningInfo_CashingGround_GetBack As Text

    <Category("Main_Document"),
    Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Mahnstatus - Inkasso-Grund - Rückholer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_DunningInfo_CashingGround_GetBack As Text
        Get
            Return _rad_Main_Document_DunningInfo_CashingGround_GetBack
        End Get
        Set(ByVal value As Text)
            _rad_Main_Document_DunningInfo_CashingGround_GetBack = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view caption is a Text object, while its column header below is a plain String. The
    ''' two are assigned and serialized differently.
    ''' </summary>
    Private _lsv_Main_Document_DunningInfo As Text

    ''' <summary>
    ''' Its category is the dunning group again, so the grid shows it beside the text-field captions
    ''' rather than beside the radio buttons.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des List-View für 'Kostenstelle - Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Main_Document_DunningInfo As Text
        Get
            Return _lsv_Main_Document_DunningInfo
        End Get
        Set(ByVal value As Text)
            _lsv_Main_Document_DunningInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The column header is a String, so the Content serialization attribute below is applied to a
    ''' string value rather than to a composite object.
    ''' </summary>
    Private _lsv_clm_Main_Document_DunningInfo_Name As String

    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kostenstelle - Name' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_DunningInfo_Name As String
        Get
            Return _lsv_clm_Main_Document_DunningInfo_Name
        End Get
        Set(ByVal value As String)
            _lsv_clm_Main_Document_DunningInfo_Name = value
        End Set
    End Property

    Private _msg_Main_Document_DunningInfo_ClarificationCaseInfo As String

    ''' <summary>
    ''' The description tells editors to write the #return# placeholder where a line break belongs.
    ''' The description string itself uses vbNewLine and line continuation to span two lines in the
    ''' grid's help text.
    ''' </summary>
    <Category("Main_Document_DunningInfo"),
    Description("Hier geben Sie die Nachricht für 'Mahnstatus - Info zu Klärungsfall' ein." & vbNewLine & _
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_DunningInfo_ClarificationCaseInfo As String
        Get
            ' The getter returns the stored string as it is. Nothing here replaces the #return#
            ' placeholder, so callers receive it unchanged.
            Return _msg_Main_Document_DunningInfo_ClarificationCaseInfo
        End Get
        Set(ByVal value As String)
            ' Accepts Nothing and empty strings without checks.
            _msg_Main_Document_DunningInfo_ClarificationCaseInfo = value
        End Set
    End Property

#Region "Interface_CustomerIndividual_0037177_Fenvovia"
    ''' <summary>
    ''' Unlike the dunning fields, this backing field has no doc comment and sits directly above its
    ''' property. It still starts as Nothing.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_ImportFileSelection As Text
    ''' <summary>
    ''' Every property in this region uses this same category string, which is what groups the
    ''' OBTETRA labels together in the property grid. If the string changes, it has to change in
    ''' all of them at once.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - Info zur Auswahl der Abgleich-Datei' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_ImportFileSelection As Text
        Get
            ' Returns the last non-Nothing value assigned, or Nothing if no non-Nothing value was
            ' ever assigned.
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_ImportFileSelection
        End Get
        Set(ByVal value As Text)
            ' The empty Then branch makes an assignment of Nothing a no-op, so the field keeps its
            ' previous caption. Consequence: once set, this caption cannot be reset to Nothing
            ' through the property. For example, assigning a Text and then Nothing still leaves
            ' the first Text in place.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_ImportFileSelection = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Nothing-guarded pattern as the import-file caption above, and in the same grid
    ''' category.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_PhoneType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - Telefon-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_PhoneType As Text
        Get
            ' Returns the stored caption, or Nothing if only Nothing has ever been assigned.
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_PhoneType
        End Get
        Set(ByVal value As Text)
            ' Assigning Nothing leaves the earlier phone-type caption untouched.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_PhoneType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The address captions come in four kinds (phone, fax, mail, internet). The contact-person
    ''' variants below cover phone, fax, mail and mobile instead, so the two sets do not mirror each
    ''' other one to one.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_FaxType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - Telefax-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_FaxType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_FaxType
        End Get
        Set(ByVal value As Text)
            ' An assignment of Nothing is ignored here too, so the previous fax-type caption
            ' stays.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_FaxType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mail-type caption for the address, guarded against Nothing like its siblings.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_MailType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - E-Mail-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_MailType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_MailType
        End Get
        Set(ByVal value As Text)
            ' Skipping Nothing keeps the earlier mail-type caption in place.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_MailType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Internet-type caption, which has no contact-person counterpart in this region.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_InternetType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - Internet-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_InternetType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_InternetType
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored, so the stored internet-type caption survives such an assignment.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_InternetType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' First of the contact-person captions, marked by the Cp infix. They share the category and
    ''' the Nothing guard with the address captions above.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpPhoneType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - Telefon-Type-Auswah für Ansprechpartnerl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpPhoneType As Text
        Get
            ' Returns the stored contact-person phone caption. That value can only have come from
            ' a non-Nothing assignment, or it is still the initial Nothing.
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpPhoneType
        End Get
        Set(ByVal value As Text)
            ' Nothing is skipped for the contact-person phone caption, matching the other OBTETRA
            ' labels.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpPhoneType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Contact-person fax caption, paired by name with the address fax caption above.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpFaxType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - Telefax-Type-Auswahl für Ansprechpartner' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpFaxType As Text
        Get
            ' Getter for the contact-person fax caption. No transformation is applied.
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpFaxType
        End Get
        Set(ByVal value As Text)
            ' Nothing is skipped for the contact-person fax caption, matching the other OBTETRA
            ' labels.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpFaxType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Contact-person mail caption, the counterpart of the address mail-type caption.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpMailType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - E-Mail-Type-Auswahl für Ansprechpartner' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpMailType As Text
        Get
            ' Getter for the contact-person mail caption. It returns Nothing only if no
            ' non-Nothing value was ever set.
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpMailType
        End Get
        Set(ByVal value As Text)
            ' Nothing is skipped for the contact-person mail caption, matching the other OBTETRA
            ' labels.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpMailType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Contact-person mobile caption. This kind has no address-level equivalent in this region.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpHandyType As Text
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - OBTETRA - Handy-Type-Auswahl für Ansprechpartner' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpHandyType As Text
        Get
            ' Getter for the contact-person mobile caption.
            Return _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpHandyType
        End Get
        Set(ByVal value As Text)
            ' Nothing is skipped for the contact-person mobile caption, matching the other
            ' OBTETRA labels.
            If value Is Nothing Then
            Else
                _lbl_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Address_CpHandyType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The headline fields are named with a _Private suffix instead of a leading underscore, and
    ''' they are String rather than Text. A plain string assignment replaces the caption outright.
    ''' </summary>
    Private LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_1Normal_Private As String
    ''' <summary>
    ''' Unlike the label properties above, this one has no DesignerSerializationVisibility
    ''' attribute, so the default (Visible) applies. The string value itself is serialized rather
    ''' than its contents.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - OBTETRA - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_1Normal As String
        Get
            ' Returns Nothing until assigned, since the String field has no initializer.
            Return LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' This setter has no Nothing guard, unlike the lbl captions in the same region, so
            ' assigning Nothing clears the headline.
            LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The 3ToolTipNormal suffix pairs this tooltip text with the 1Normal headline above. Both
    ''' carry the same Abgleich description context, so the property name is what tells them apart.
    ''' </summary>
    Private LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_3ToolTipNormal_Private As String
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - OBTETRA - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_3ToolTipNormal As String
        Get
            ' Returns the tooltip text verbatim, or Nothing if it was never set.
            Return LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Stores any value, Nothing included, like the headline setter above.
            LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Customer_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This distributor headline has exactly the same description string as the customer headline.
    ''' In the property grid the two look identical apart from their names, so pick the right one by
    ''' the Customer or Distributor part of the name.
    ''' </summary>
    Private LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Distributor_Import_1Normal_Private As String
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - OBTETRA - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Distributor_Import_1Normal As String
        Get
            ' Returns the distributor headline, or Nothing if it was never assigned.
            Return LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Distributor_Import_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No Nothing guard. Assigning Nothing clears the distributor headline, as with the
            ' other LabelHeadline properties.
            LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Distributor_Import_1Normal_Private = value
        End Set
    End Property

#End Region

End Class
