Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Report - Main - Document"

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Liefermenge' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Liefermenge' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_DependencyLotInDelivery As String
        Get
            ' Like every getter in this class, this one has no fallback. It returns exactly
            ' what the setter last stored. Because the property is Overridable, a derived
            ' language class can return other text and bypass this field entirely.
            Return _lsv_clm_Main_Document_Position_DependencyLotInDelivery
        End Get
        Set(value As String)
            ' The setter stores the value unchanged. Nothing, empty text, surrounding blanks
            ' and a heading identical to another column's are all accepted. Any such check has
            ' to happen where the list view column is built.
            _lsv_clm_Main_Document_Position_DependencyLotInDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rechnungsmenge' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rechnungsmenge' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_DependencyLotInBill As String
        Get
            ' The delivery, bill, credit and incoming goods headings are four independent
            ' properties. Giving two of them the same text is accepted without complaint,
            ' which leaves the columns indistinguishable to the user.
            Return _lsv_clm_Main_Document_Position_DependencyLotInBill
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInBill = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Gutschriftmenge' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Gutschriftmenge' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_DependencyLotInCredit As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLotInCredit
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInCredit = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge in Warenzugänge' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge in Warenzugänge' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_DependencyLotInIncomingGoodsMovement As String
        Get
            Return _lsv_clm_Main_Document_Position_DependencyLotInIncomingGoodsMovement
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_DependencyLotInIncomingGoodsMovement = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Mengen-Definition' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Mengen-Definition' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_QuantityDefinition As String
        Get
            ' The PropertyGrid shows the Description attribute, not the summary. When the
            ' wording of a heading's purpose changes, both texts must be edited together.
            Return _lsv_clm_Main_Document_Position_QuantityDefinition
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_QuantityDefinition = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Preis' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Preis' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Price As String
        Get
            Return _lsv_clm_Main_Document_Position_Price
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Price = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Sum As String
        Get
            Return _lsv_clm_Main_Document_Position_Sum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AllowancePercent As String
        Get
            ' This class holds heading texts only and performs no calculation. The percent
            ' column and the sum column each get their own text, so changing one never alters
            ' the other.
            Return _lsv_clm_Main_Document_Position_AllowancePercent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AllowancePercent = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt-Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt-Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AllowanceSum As String
        Get
            Return _lsv_clm_Main_Document_Position_AllowanceSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AllowanceSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt 2' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt 2' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Allowance2Percent As String
        Get
            ' The second allowance pair mirrors the first pair by name. Keep the suffix
            ' pattern (Percent, Sum, 2Percent, 2Sum) consistent if further levels are added.
            Return _lsv_clm_Main_Document_Position_Allowance2Percent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Allowance2Percent = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt-Summe 2' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt-Summe 2' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Allowance2Sum As String
        Get
            Return _lsv_clm_Main_Document_Position_Allowance2Sum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Allowance2Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Agentur-Provision Prozent' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Agentur-Provision Prozent' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AgencyProvisionPercent As String
        Get
            Return _lsv_clm_Main_Document_Position_AgencyProvisionPercent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AgencyProvisionPercent = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Agentur-Provision Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Agentur-Provision Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AgencyProvisionSum As String
        Get
            Return _lsv_clm_Main_Document_Position_AgencyProvisionSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AgencyProvisionSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Prozent' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Prozent' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AgentProvisionPercent As String
        Get
            ' The agent commission has two levels, Agent and Agent2, each with a percent and a
            ' sum heading. All four are stored separately.
            Return _lsv_clm_Main_Document_Position_AgentProvisionPercent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AgentProvisionPercent = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AgentProvisionSum As String
        Get
            Return _lsv_clm_Main_Document_Position_AgentProvisionSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AgentProvisionSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Prozent 2' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Prozent 2' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Agent2ProvisionPercent As String
        Get
            Return _lsv_clm_Main_Document_Position_Agent2ProvisionPercent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Agent2ProvisionPercent = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Summe 2' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Summe 2' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Agent2ProvisionSum As String
        Get
            Return _lsv_clm_Main_Document_Position_Agent2ProvisionSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Agent2ProvisionSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Verkaufs-Art' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Verkaufs-Art' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_SalesCharacter As String
        Get
            Return _lsv_clm_Main_Document_Position_SalesCharacter
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_SalesCharacter = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Kommission' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Kommission' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Commission As String
        Get
            Return _lsv_clm_Main_Document_Position_Commission
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Commission = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Model As String
        Get
            Return _lsv_clm_Main_Document_Position_Model
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Model = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster-Rückgabedatum' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster-Rückgabedatum' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_ModelReturnDate As String
        Get
            ' Only the column title for the return date lives here. How the date itself is
            ' formatted is not decided by this property.
            Return _lsv_clm_Main_Document_Position_ModelReturnDate
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_ModelReturnDate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster-Rückgabedatum als Wiedervorlage' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster-Rückgabedatum als Wiedervorlage' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_ModelReturnDateReminder As String
        Get
            Return _lsv_clm_Main_Document_Position_ModelReturnDateReminder
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_ModelReturnDateReminder = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lager' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lager' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Stock As String
        Get
            Return _lsv_clm_Main_Document_Position_Stock
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Stock = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Voraussichtliches Lieferdatum' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Voraussichtliches Lieferdatum' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_ExpectedDeliveryDate As String
        Get
            Return _lsv_clm_Main_Document_Position_ExpectedDeliveryDate
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_ExpectedDeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Voraussichtliche Liefer-KW' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Voraussichtliche Liefer-KW' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_ExpectedDeliveryCalendarWeek As String
        Get
            ' This heading names a calendar week column. The value is plain text, so a
            ' translation may use any abbreviation without affecting the data shown beneath
            ' it.
            Return _lsv_clm_Main_Document_Position_ExpectedDeliveryCalendarWeek
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_ExpectedDeliveryCalendarWeek = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Positions-Info' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Positions-Info' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_Info As String
        Get
            Return _lsv_clm_Main_Document_Position_Info
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - E.K.-Preis' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - E.K.-Preis' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_BasePrice As String
        Get
            ' The purchase price and purchase sum headings are separate from the sales price
            ' and sum headings above. Each pair can be worded differently.
            Return _lsv_clm_Main_Document_Position_BasePrice
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_BasePrice = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - E.K.-Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - E.K.-Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_BaseSum As String
        Get
            Return _lsv_clm_Main_Document_Position_BaseSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_BaseSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Teuerungszuschlag in Prozent' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Teuerungszuschlag in Prozent' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AdditionPercent As String
        Get
            Return _lsv_clm_Main_Document_Position_AdditionPercent
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AdditionPercent = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Teuerungszuschlag Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Teuerungszuschlag Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AdditionSum As String
        Get
            ' Two kinds of surcharge are covered, a percentage addition and a licence
            ' addition. Each has its own per-item or percent heading and its own sum heading.
            Return _lsv_clm_Main_Document_Position_AdditionSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AdditionSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lizenz-Zuschlag per Artikel' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lizenz-Zuschlag per Artikel' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AdditionLicence As String
        Get
            Return _lsv_clm_Main_Document_Position_AdditionLicence
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AdditionLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lizenz-Zuschlag Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lizenz-Zuschlag Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_AdditionLicenceSum As String
        Get
            Return _lsv_clm_Main_Document_Position_AdditionLicenceSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_AdditionLicenceSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Netto-Summe' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Netto-Summe' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_NetSum As String
        Get
            Return _lsv_clm_Main_Document_Position_NetSum
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_NetSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Netto-Summe Gesamt' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Netto-Summe Gesamt' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_NetSumAll As String
        Get
            ' NetSum and NetSumAll are separate headings for a per-position net total and an
            ' overall net total. Swapping their texts would mislabel the columns without any
            ' error.
            Return _lsv_clm_Main_Document_Position_NetSumAll
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_NetSumAll = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge benötigt' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge benötigt' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_CalculatedAmountNeeded As String
        Get
            Return _lsv_clm_Main_Document_Position_CalculatedAmountNeeded
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_CalculatedAmountNeeded = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge verfügbar' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge verfügbar' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_CalculatedAmountAvailable As String
        Get
            Return _lsv_clm_Main_Document_Position_CalculatedAmountAvailable
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_CalculatedAmountAvailable = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Differenz' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Differenz' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_CalculatedAmountDifference As String
        Get
            ' Needed, available and difference form a group of three column titles. The
            ' difference column's heading is independent of the other two.
            Return _lsv_clm_Main_Document_Position_CalculatedAmountDifference
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_CalculatedAmountDifference = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Leistungsverzeichnis-Nummer' an.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Leistungsverzeichnis-Nummer' an.")>
    Public Overridable Property lsv_clm_Main_Document_Position_PerformanceDirectoryNumber As String
        Get
            Return _lsv_clm_Main_Document_Position_PerformanceDirectoryNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Document_Position_PerformanceDirectoryNumber = value
        End Set
    End Property

#End Region

#Region "Report - Main - Document - Stand 2018"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 1' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MainDocument_SourceOfDocument_Shop1 As String
        Get
            ' Each shop source has its own property rather than an indexed list. A further
            ' source therefore needs a new property and backing field. Unlike the column
            ' headings above, these item labels carry DesignerSerializationVisibility.Content.
            Return _lsv_itm_MainDocument_SourceOfDocument_Shop1
        End Get
        Set(value As String)
            ' Stored as given; an empty label is kept as empty text rather than replaced by a
            ' default.
            _lsv_itm_MainDocument_SourceOfDocument_Shop1 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 2' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MainDocument_SourceOfDocument_Shop2 As String
        Get
            Return _lsv_itm_MainDocument_SourceOfDocument_Shop2
        End Get
        Set(value As String)
            _lsv_itm_MainDocument_SourceOfDocument_Shop2 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 3' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MainDocument_SourceOfDocument_Shop3 As String
        Get
            Return _lsv_itm_MainDocument_SourceOfDocument_Shop3
        End Get
        Set(value As String)
            _lsv_itm_MainDocument_SourceOfDocument_Shop3 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 4' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MainDocument_SourceOfDocument_Shop4 As String
        Get
            Return _lsv_itm_MainDocument_SourceOfDocument_Shop4
        End Get
        Set(value As String)
            _lsv_itm_MainDocument_SourceOfDocument_Shop4 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 5' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MainDocument_SourceOfDocument_Shop5 As String
        Get
            Return _lsv_itm_MainDocument_SourceOfDocument_Shop5
        End Get
        Set(value As String)
            _lsv_itm_MainDocument_SourceOfDocument_Shop5 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Normal' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Normal über Onlinezugang.example' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MainDocument_SourceOfDocument_Normal As String
        Get
            ' The summary and the Description attribute of this property do not use the same
            ' wording. Editors working in the PropertyGrid see only the attribute text.
            Return _lsv_itm_MainDocument_SourceOfDocument_Normal
        End Get
        Set(value As String)
            _lsv_itm_MainDocument_SourceOfDocument_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Löschen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Löschen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Delete As String
        Get
            ' The message is returned with its #return# placeholder still in it. Nothing in
            ' this class turns the token into a line break, so whoever shows the message has
            ' to do that replacement first.
            Return _msg_Main_Document_Delete
        End Get
        Set(value As String)
            ' The text is kept exactly as typed. A message without #return# stays on one line,
            ' and a token typed with different spelling or case is stored as ordinary text.
            _msg_Main_Document_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Bereits Gelöscht' ein.
    ''' <para>Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.</para>
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Bereits Gelöscht' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Killed As String
        Get
            ' This message may hold three tokens: #return#, #Zeit# for the deletion date and
            ' time, and #Benutzer# for the user who deleted the record. All of them come back
            ' unreplaced, so the caller must fill in the time and the user before display.
            Return _msg_Main_Document_Killed
        End Get
        Set(value As String)
            ' The token spellings in the description are what editors are told to type.
            ' Changing them there without changing the substitution that reads them would
            ' leave the tokens visible.
            _msg_Main_Document_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Vorgangs-Nummer - Bereits Vorhanden' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorgangs-Nummer - Bereits Vorhanden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_DoubleRecord_ProcessNumber As String
        Get
            ' This property checks nothing about process numbers. It only holds the wording
            ' used once a duplicate has been found, with #return# kept as plain text.
            Return _msg_Main_Document_DoubleRecord_ProcessNumber
        End Get
        Set(value As String)
            _msg_Main_Document_DoubleRecord_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg-Nummer des Kunden - Bereits Vorhanden' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Nummer des Kunden - Bereits Vorhanden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_DoubleRecord_DocumentNumberCustomer As String
        Get
            ' This wording is separate from the process number message above. A duplicate
            ' customer document number and a duplicate process number can therefore show
            ' different texts.
            Return _msg_Main_Document_DoubleRecord_DocumentNumberCustomer
        End Get
        Set(value As String)
            _msg_Main_Document_DoubleRecord_DocumentNumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Anfang der Datensätze wurde erreicht.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Anfang der Datensätze wurde erreicht." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_BeginOfDataReached As String
        Get
            ' The start and end messages are separate properties. One navigation direction can
            ' be reworded without affecting the other, and both keep #return# unreplaced.
            Return _msg_Main_Document_BeginOfDataReached
        End Get
        Set(value As String)
            _msg_Main_Document_BeginOfDataReached = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Ende der Datensätze wurde erreicht.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Ende der Datensätze wurde erreicht." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_EndOfDataReached As String
        Get
            Return _msg_Main_Document_EndOfDataReached
        End Get
        Set(value As String)
            _msg_Main_Document_EndOfDataReached = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Speicherung - Kein Kunde' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Speicherung - Kein Kunde' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_SaveOnlyWithLot_NoCustomer As String
        Get
            ' Only the message text is held here; the rule that blocks saving without a
            ' customer is not part of this property. Like the other messages, #return# comes
            ' back unreplaced.
            Return _msg_Main_Document_SaveOnlyWithLot_NoCustomer
        End Get
        Set(value As String)
            _msg_Main_Document_SaveOnlyWithLot_NoCustomer = value
        End Set
    End Property


#End Region


End Class
