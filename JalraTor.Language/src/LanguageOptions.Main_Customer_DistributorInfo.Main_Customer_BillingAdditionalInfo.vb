Imports System.ComponentModel

Imports CSDb
Imports CSDb.Language.LanguageOptions
Imports CSEnumeration
Imports CSMath

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties"
#Region "Haupt_Deckblatt"

#Region "Kunden"
#Region "Zusatz_Faktura"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Limit' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Limit' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_Limit() As Text
        Get
            ' Category groups this caption under Main_Customer_BillingAdditionalInfo in a property
            ' grid, and Description supplies the help text shown there.
            ' DesignerSerializationVisibility.Content makes the designer write out the members of
            ' the returned object rather than assign a new one, so this getter has to hand back an
            ' existing instance for those members to be written.
            Return _txt_Main_Customer_BillingAdditionalInfo_Limit
        End Get
        Set(ByVal Value As Text)
            ' A Nothing assignment is ignored, so the previous caption stays in place and the
            ' getter never starts returning Nothing through this setter. Every setter in this
            ' region that begins with "If Value IsNot Nothing" behaves the same way.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_Limit = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Limit wurde vergeben von' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Limit wurde vergeben von' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property _
        txt_Main_Customer_BillingAdditionalInfo_LimitAssignedBy() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_LimitAssignedBy
        End Get
        Set(ByVal Value As Text)
            ' Same Nothing guard as the Limit caption: assigning Nothing leaves the earlier
            ' caption unchanged.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_LimitAssignedBy = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Preiskategorie' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Preiskategorie' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_PriceCategory() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_PriceCategory
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored here, so a caller cannot clear the price category caption by
            ' assigning Nothing.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_PriceCategory = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Währung' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Währung' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_Currency() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_Currency
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the currency caption keeps its last non-Nothing value.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_Currency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Pabatt' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Pabatt' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_Allowance() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_Allowance
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored for the header discount caption, unlike the article position
            ' discount caption below, which stores Nothing as given.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_Allowance = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Rabatt der Artikel-Position' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Rabatt der Artikel-Position' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property _
        txt_Main_Customer_BillingAdditionalInfo_AllowanceArticlePosition() As Text
        Get
            ' Same category and Content serialization as the other billing captions, but the
            ' setter below has no Nothing check.
            Return _txt_Main_Customer_BillingAdditionalInfo_AllowanceArticlePosition
        End Get
        Set(ByVal Value As Text)

            ' Nothing is stored as given, so after such an assignment the getter returns Nothing
            ' and the designer finds no object whose content it could write.
            _txt_Main_Customer_BillingAdditionalInfo_AllowanceArticlePosition = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Standard Zahlungs-Art' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Standard Zahlungs-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property _
        txt_Main_Customer_BillingAdditionalInfo_PaymentPractice() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_PaymentPractice
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the payment type caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_PaymentPractice = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Standard Liefer-Art' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Standard Liefer-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_DeliveryCondition() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_DeliveryCondition
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the delivery type caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_DeliveryCondition = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Standard Versand-Art' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Standard Versand-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_Dispatch() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_Dispatch
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the dispatch type caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_BillingAdditionalInfo_Dispatch = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Beleg-Merkmal' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Beleg-Merkmal' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_DocumentNote() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_DocumentNote
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the document note caption, and the
            ' getter then returns Nothing.
            _txt_Main_Customer_BillingAdditionalInfo_DocumentNote = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Valuta-Tage' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Valuta-Tage' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_ValutaDays() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_ValutaDays
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the value date days caption.
            _txt_Main_Customer_BillingAdditionalInfo_ValutaDays = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - abweichender Skonto-Satz wenn Eintrag &lt;&gt; 0' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden Faktura-Zusatz - abweichender Skonto-Satz wenn Eintrag <> 0' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_CashDiscount() As Text
        Get
            ' The summary writes <> as &lt;&gt; because XML doc comments need it escaped. The
            ' Description string is plain text and keeps the literal characters, so when one of
            ' the two is edited, the other has to be changed to match.
            Return _txt_Main_Customer_BillingAdditionalInfo_CashDiscount
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the cash discount label caption.
            _txt_Main_Customer_BillingAdditionalInfo_CashDiscount = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Kommissionslager' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Kommissionslager' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_CommissionStocks() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_CommissionStocks
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the commission stock caption.
            _txt_Main_Customer_BillingAdditionalInfo_CommissionStocks = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Umsatz-Plan' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_BillingAdditionalInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Faktura-Zusatz - Umsatz-Plan' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_BillingAdditionalInfo_SalesPlan() As Text
        Get
            Return _txt_Main_Customer_BillingAdditionalInfo_SalesPlan
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the sales plan caption.
            _txt_Main_Customer_BillingAdditionalInfo_SalesPlan = Value
        End Set
    End Property

#End Region

#Region "Lieferanten-Info"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Lieferant-Info' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As TextType)</value>
    ''' <returns>Zurückgebene Beschriftung (As TextType)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Lieferant-Info' ein."),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_DistributorInfo() As TextType
        Get
            ' This button caption is typed as TextType, not Text, so it cannot be assigned from or
            ' to the Text captions around it without conversion.
            Return _btn_Main_Customer_DistributorInfo
        End Get
        Set(value As TextType)

            ' No Nothing check: an assigned Nothing replaces the button caption, and the getter
            ' then returns Nothing.
            _btn_Main_Customer_DistributorInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Lieferant' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Lieferant' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_Distributor() As Text
        Get
            ' The captions from here on are grouped under Main_Customer_DistributorInfo. Several
            ' of them mirror the billing captions above (limit, price category, currency,
            ' discount, payment, delivery, dispatch, document note), but they are separate fields,
            ' so changing one group leaves the other untouched.
            Return _txt_Main_Customer_DistributorInfo_Distributor
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the distributor caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_Distributor = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Vertreter' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Vertreter' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_Agent() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_Agent
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the agent caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_Agent = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kundennummer' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kundennummer' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_CustomerNumber() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_CustomerNumber
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the customer number caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_CustomerNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kategorie' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kategorie' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_Category() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_Category
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the category caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_Category = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kunden-Type' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kunden-Type' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_CustomerType() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_CustomerType
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the customer type caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_CustomerType = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Lieferant des Kunden seit' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Lieferant des Kunden seit' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_DistributorSince() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_DistributorSince
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the "distributor since" caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_DistributorSince = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Zahlung-Art' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Zahlung-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_PaymentPractice() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_PaymentPractice
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_PaymentPractice = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Liefer-Art' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Liefer-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_DeliveryCondition() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_DeliveryCondition
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_DeliveryCondition = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Versand-Art' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Versand-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_Dispatch() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_Dispatch
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_Dispatch = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Beleg-Merkmal' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Beleg-Merkmal' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_DocumentNote() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_DocumentNote
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_DocumentNote = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Limit' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Limit' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_Limit() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_Limit
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored. This is a separate field from the billing Limit caption, so both
            ' have to be set to change the limit wording everywhere.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_Limit = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Limit vergeben von' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Limit vergeben von' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_LimitAssignedBy() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_LimitAssignedBy
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; this is the distributor group's own "limit assigned by" caption,
            ' distinct from the billing one.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_LimitAssignedBy = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Preis-Kategorie' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Preis-Kategorie' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_PriceCategory() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_PriceCategory
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_PriceCategory = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Währung' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Währung' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_Currency() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_Currency
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_Currency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Rabatt' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Rabatt' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_Allowance() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_Allowance
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_Allowance = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sperrgrund' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sperrgrund' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_LockInfo() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_LockInfo
        End Get
        Set(ByVal Value As Text)
            ' Nothing is ignored; the lock reason caption keeps its previous value.
            If Value IsNot Nothing Then _txt_Main_Customer_DistributorInfo_LockInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sonstige Information 1' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sonstige Information 1' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_OtherInfo1() As Text
        Get
            ' From this caption down to the sales plan, the setters have no Nothing check.
            ' OtherInfo1 to OtherInfo3 are three independent fields with the same shape.
            Return _txt_Main_Customer_DistributorInfo_OtherInfo1
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the first other-info caption.
            _txt_Main_Customer_DistributorInfo_OtherInfo1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sonstige Information 2' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sonstige Information 2' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_OtherInfo2() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_OtherInfo2
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the second other-info caption.
            _txt_Main_Customer_DistributorInfo_OtherInfo2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sonstige Information 3' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Sonstige Information 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_OtherInfo3() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_OtherInfo3
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the third other-info caption.
            _txt_Main_Customer_DistributorInfo_OtherInfo3 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Startdatum' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Startdatum' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_ContactStartDate() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_ContactStartDate
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the contact start date caption.
            _txt_Main_Customer_DistributorInfo_ContactStartDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Enddatum' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Enddatum' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_ContactEndDate() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_ContactEndDate
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the contact end date caption.
            _txt_Main_Customer_DistributorInfo_ContactEndDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Rhythmus' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Rhythmus' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_ContactFrequency() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_ContactFrequency
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the contact frequency caption.
            _txt_Main_Customer_DistributorInfo_ContactFrequency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Info' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Kontakt-Info' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_ContactInfo() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_ContactInfo
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the contact info caption.
            _txt_Main_Customer_DistributorInfo_ContactInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Umsatzplan' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Lieferantinfo - Umsatzplan' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_DistributorInfo_SalesPlan() As Text
        Get
            Return _txt_Main_Customer_DistributorInfo_SalesPlan
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the distributor sales plan caption.
            _txt_Main_Customer_DistributorInfo_SalesPlan = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Kunde - Lieferantinfo - nur Informationen Aktiver Lieferanten anzeigen' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As Text)</value>
    ''' <returns>Zurückgebene Beschriftung (As Text)</returns>
    <Category("Main_Customer_DistributorInfo"),
   Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Kunde - Lieferantinfo - nur Informationen Aktiver Lieferanten anzeigen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property _
chk_Main_Customer_DistributorInfo_CustomerSubDistributorFilter_OnlyActive_All() As Text
        Get
            ' Checkbox caption for the "only active distributors" filter. It is held as Text like
            ' the text field captions, so it is serialized by content in the same way.
            Return _chk_Main_Customer_DistributorInfo_CustomerSubDistributorFilter_OnlyActive_All
        End Get
        Set(ByVal Value As Text)

            ' No Nothing check: an assigned Nothing replaces the checkbox caption.
            _chk_Main_Customer_DistributorInfo_CustomerSubDistributorFilter_OnlyActive_All =
                Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Zusatzinformation des Ansprechpartners' an.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As String)</value>
    ''' <returns>Zurückgebene Beschriftung eines Überschrift Label-Feldes für 'Zusatzinformation des Ansprechpartners' (As String)</returns>
    <Category("Main_Customer_DistributorInfo"), Description(
        "Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Zusatzinformation des Ansprechpartners' an.")>
    Public Overridable Property LabelHeadlineCustomerSubDistributorInfoNotice_1Normal() As String
        Get
            ' The heading captions from here on are plain Strings and carry no
            ' DesignerSerializationVisibility attribute. The designer therefore uses the default
            ' visible serialization and writes the string value itself, not its members. Their
            ' backing fields end in _Private instead of starting with an underscore.
            Return LabelHeadlineCustomerSubDistributorInfoNotice_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Nothing and empty strings are stored as given; no check runs before the assignment.
            LabelHeadlineCustomerSubDistributorInfoNotice_1Normal_Private = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Notiz' an.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As String)</value>
    ''' <returns>Zurückgebene Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Notiz' (As String)</returns>
    <Category("Main_Customer_DistributorInfo"),
      Description(
          "Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Notiz' an.")>
    Public Overridable Property LabelHeadlineCustomerSubDistributorInfoNotice_3ToolTipNormal() As String
        Get
            ' Tooltip text that belongs with the notice heading caption above; the two are
            ' independent fields and have to be kept in step by hand.
            Return LabelHeadlineCustomerSubDistributorInfoNotice_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stored without a check, so Nothing is accepted.
            LabelHeadlineCustomerSubDistributorInfoNotice_3ToolTipNormal_Private = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Info' an.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As String)</value>
    ''' <returns>Zurückgebene Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Info' (As String)</returns>
    <Category("Main_Customer_DistributorInfo"),
      Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Info' an.")>
    Public Overridable Property LabelHeadlineCustomerSubDistributorInfoInfo_1Normal() As String
        Get
            ' Heading caption for the distributor info block; it is separate from the notice
            ' heading captions above.
            Return LabelHeadlineCustomerSubDistributorInfoInfo_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stored without a check, so Nothing is accepted.
            LabelHeadlineCustomerSubDistributorInfoInfo_1Normal_Private = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Info' an.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As String)</value>
    ''' <returns>Zurückgebene Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Info' (As String)</returns>
    <Category("Main_Customer_DistributorInfo"),
      Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kunden-Lieferant Info' an.")>
    Public Overridable Property LabelHeadlineCustomerSubDistributorInfoInfo_3ToolTipNormal() As String
        Get
            ' Tooltip text for the info heading, stored separately from its caption.
            Return LabelHeadlineCustomerSubDistributorInfoInfo_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stored without a check, so Nothing is accepted.
            LabelHeadlineCustomerSubDistributorInfoInfo_3ToolTipNormal_Private = Value
        End Set
    End Property

#End Region

#End Region

#End Region

#Region "Main_Distributor"

#Region "Main_Distributor_Basic"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant-Zusatz' ein.
    ''' </summary>
    ''' <value>Zuzuweisende Beschriftung (As TextType)</value>
    ''' <returns>Zurückgebene Beschriftung (As TextType)</returns>
    <Category("Main_Distributor_AdditionalInfo"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant-Zusatz' ein."),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Distributor_AdditionalInfo() As TextType
        Get
            ' The Category here is Main_Distributor_AdditionalInfo even though the enclosing
            ' region is Main_Distributor_Basic. A property grid groups entries by the Category
            ' string, never by #Region, so this button appears under
            ' Main_Distributor_AdditionalInfo.
            Return _btn_Main_Distributor_AdditionalInfo
        End Get
        Set(value As TextType)

            ' No Nothing check: an assigned Nothing replaces the TextType button caption.
            _btn_Main_Distributor_AdditionalInfo = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
