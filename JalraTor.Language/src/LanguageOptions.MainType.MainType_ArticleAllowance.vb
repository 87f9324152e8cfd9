Imports System.ComponentModel

Partial Public Class LanguageOptions

    Implements iLanguage_KanBan

#Region "Properties Buttons Titles"

#Region "MainType"

#Region "Properties Labels Titles"

#Region "MainType"

    ''' <summary>
    ''' Each entry in this class is a plain get/set pair over its own private field, with no
    ''' validation and no change notification. Any value is stored as given, including Nothing.
    ''' A getter returns Nothing until something has been assigned.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_Article_Headline_Selction() As Text
        Get
            ' Because this property is Overridable, a derived language class can replace the
            ' getter. Code that reads through a LanguageOptions reference then gets the override's
            ' result, and the private field here is read only by this base accessor.
            Return _lbl_MainType_Article_Headline_Selction
        End Get
        Set(value As Text)
            ' A later assignment replaces the earlier one outright. For example, if the caption is
            ' set to A and then to B, the getter returns B, and A is no longer held by this
            ' object.
            _lbl_MainType_Article_Headline_Selction = value
        End Set
    End Property
    ''' <summary>
    ''' Private members are visible across every Partial declaration of LanguageOptions. Other parts
    ''' of the class can therefore read or write this field directly, bypassing both the accessor
    ''' and any override of it.
    ''' </summary>
    Private _lbl_MainType_Article_Headline_Selction As Text

    ''' <summary>
    ''' This label caption, the text box caption and the list view column caption for the
    ''' matchcode are three separate entries. Editing one leaves the other two unchanged.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_Matchcode() As Text
        Get
            ' Only the label caption comes back here. A screen that shows the matchcode as a
            ' label, a text box and a column header has to read each of the three properties on
            ' its own.
            Return _lbl_MainType_Matchcode
        End Get
        Set(value As Text)
            _lbl_MainType_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' The backing field for the matchcode label starts as Nothing when the object is constructed.
    ''' It changes only through the setter above or through direct access from another part of the
    ''' partial class.
    ''' </summary>
    Private _lbl_MainType_Matchcode As Text

    ''' <summary>
    ''' There is one "Aktiv" label per record type: customer, distributor, agent, association,
    ''' user, producer, object and article. Each has a matching per-type matchcode column
    ''' further down, and adding a type means adding both.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Kunde - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateCustomer() As Text
        Get
            ' Each per-type Activate getter reads its own field. A caller that wants the caption
            ' for a given record type has to pick the matching property itself, because no lookup
            ' by type exists in this class.
            Return _lbl_MainType_ActivateCustomer
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateCustomer = value
        End Set
    End Property
    ''' <summary>
    ''' The backing field for the customer caption. It is independent of the seven other per-type
    ''' Activate fields, so filling it does not fill them.
    ''' </summary>
    Private _lbl_MainType_ActivateCustomer As Text

    ''' <summary>
    ''' The Category string must match the other entries character for character for the property
    ''' grid to show them in one group. A different spelling would put this entry in a group of its
    ''' own.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Lieferant - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateDistributor() As Text
        Get
            ' This getter has the same shape as the customer entry above. Overriding one per-type
            ' getter in a derived class leaves the others reading their base fields.
            Return _lbl_MainType_ActivateDistributor
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateDistributor = value
        End Set
    End Property
    Private _lbl_MainType_ActivateDistributor As Text

    ''' <summary>
    ''' The property grid shows the Description text in its help area when this entry is selected.
    ''' It is the only hint the translator gets about which on-screen element the caption belongs
    ''' to.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Vertreter - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateAgent() As Text
        Get
            Return _lbl_MainType_ActivateAgent
        End Get
        Set(value As Text)
            ' The setter stores the value without comparing it to the current one, so assigning
            ' the same caption twice has no visible effect.
            _lbl_MainType_ActivateAgent = value
        End Set
    End Property
    Private _lbl_MainType_ActivateAgent As Text

    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' contents of the value held by the property, rather than a reference to it.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Verband - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateAssociation() As Text
        Get
            Return _lbl_MainType_ActivateAssociation
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateAssociation = value
        End Set
    End Property
    Private _lbl_MainType_ActivateAssociation As Text

    ''' <summary>
    ''' The user entry is fifth in the per-type order. That order is the same one used by the
    ''' per-type matchcode columns further down.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Mitarbeiter - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateUser() As Text
        Get
            Return _lbl_MainType_ActivateUser
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateUser = value
        End Set
    End Property
    Private _lbl_MainType_ActivateUser As Text

    ''' <summary>
    ''' The producer caption follows the same plain get/set pattern as the other per-type Activate
    ''' entries, with no shared default between them.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Hersteller - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateProducer() As Text
        Get
            Return _lbl_MainType_ActivateProducer
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateProducer = value
        End Set
    End Property
    Private _lbl_MainType_ActivateProducer As Text

    ''' <summary>
    ''' Every per-type Activate entry carries the same three attributes. Only the Description text
    ''' and the property name tell them apart in the editor.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Objekt - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateObject() As Text
        Get
            Return _lbl_MainType_ActivateObject
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateObject = value
        End Set
    End Property
    Private _lbl_MainType_ActivateObject As Text

    ''' <summary>
    ''' The article entry is the last of the eight per-type Activate captions. Its column
    ''' counterpart is lsv_clm_MainType_Matchcode_Article.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel - Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateArticle() As Text
        Get
            Return _lbl_MainType_ActivateArticle
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateArticle = value
        End Set
    End Property
    Private _lbl_MainType_ActivateArticle As Text

    ''' <summary>
    ''' This is the caption for the record-level activation label. It is distinct from the
    ''' per-type Activate entries above, and lsv_clm_MainType_ActivateRecords is its column
    ''' counterpart.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Aktiviert Datensatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ActivateRecords() As Text
        Get
            ' This getter returns only the record-level caption. Reading it gives no information
            ' about the per-type Activate captions above, and they give none about it.
            Return _lbl_MainType_ActivateRecords
        End Get
        Set(value As Text)
            _lbl_MainType_ActivateRecords = value
        End Set
    End Property
    Private _lbl_MainType_ActivateRecords As Text

    ''' <summary>
    ''' The description says this caption is shown only for the article record type. Nothing in
    ''' this property enforces that, and it returns its value for any record type.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Allgemeine Lieferzeit in Tagen - nur bei Stammsatz-Art Artikel sichtbar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_DeliveryTime() As Text
        Get
            ' The delivery time label and txt_MainType_DeliveryTime are stored apart. A
            ' translation that fills only one of them leaves the other returning Nothing.
            Return _lbl_MainType_DeliveryTime
        End Get
        Set(value As Text)
            _lbl_MainType_DeliveryTime = value
        End Set
    End Property
    Private _lbl_MainType_DeliveryTime As Text

    ''' <summary>
    ''' This is an article-only entry per its description, like the delivery time, free shipping
    ''' and suggested price captions around it.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Deaktiviere Zahlungsart Nachnahme - nur bei Stammsatz-Art Artikel sichtbar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_DisableCashOnDelivery() As Text
        Get
            ' This getter returns the stored caption whatever record type the caller is handling.
            ' Choosing whether the caption is shown happens wherever this value is read.
            Return _lbl_MainType_DisableCashOnDelivery
        End Get
        Set(value As Text)
            _lbl_MainType_DisableCashOnDelivery = value
        End Set
    End Property
    Private _lbl_MainType_DisableCashOnDelivery As Text

    ''' <summary>
    ''' The "nur bei Stammsatz-Art Artikel sichtbar" part of the Description is help text for the
    ''' translator only. It has no effect on how this property behaves.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Versandkostenfrei - nur bei Stammsatz-Art Artikel sichtbar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_FreeOfShippingCosts() As Text
        Get
            Return _lbl_MainType_FreeOfShippingCosts
        End Get
        Set(value As Text)
            _lbl_MainType_FreeOfShippingCosts = value
        End Set
    End Property
    Private _lbl_MainType_FreeOfShippingCosts As Text

    ''' <summary>
    ''' The suggested-price caption is the last of the four article-only entries in this label
    ''' group, after delivery time, cash on delivery and free shipping.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Shop - Preisvorschlag zulassen - nur bei Stammsatz-Art Artikel sichtbar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_SuggestedPrice() As Text
        Get
            Return _lbl_MainType_SuggestedPrice
        End Get
        Set(value As Text)
            _lbl_MainType_SuggestedPrice = value
        End Set
    End Property
    Private _lbl_MainType_SuggestedPrice As Text

    ''' <summary>
    ''' The Description uses "Haupt-Art" wording, while its neighbours use "Stammsatz-Art". The
    ''' Category is still "MainType", so the property grid lists it in the same group as them.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt-Art - Dokumente' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_Document() As Text
        Get
            ' This getter returns the document caption as stored, with no fallback to any other
            ' caption when it is unset.
            Return _lbl_MainType_Document
        End Get
        Set(value As Text)
            _lbl_MainType_Document = value
        End Set
    End Property
    Private _lbl_MainType_Document As Text

#End Region

#Region "Properties TextBox Name"

    ''' <summary>
    ''' Text box captions use the same Text type as the labels. The delivery time text box has
    ''' its own entry, separate from the delivery time label.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_Matchcode() As Text
        Get
            ' This getter returns the caption for the matchcode text box. It uses the same Text
            ' type as the labels, so one value could be assigned to both properties.
            Return _txt_MainType_Matchcode
        End Get
        Set(value As Text)
            _txt_MainType_Matchcode = value
        End Set
    End Property
    Private _txt_MainType_Matchcode As Text

    ''' <summary>
    ''' This text box caption carries the same article-only note as its label. The note is
    ''' descriptive, as with the label, and nothing here checks the record type.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Allgemeine Lieferzeit in Tagen - nur bei Stammsatz-Art Artikel sichtbar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_DeliveryTime() As Text
        Get
            Return _txt_MainType_DeliveryTime
        End Get
        Set(value As Text)
            _txt_MainType_DeliveryTime = value
        End Set
    End Property
    Private _txt_MainType_DeliveryTime As Text

#End Region

#Region "Properties ListView Name"

    ''' <summary>
    ''' This is the caption for the record type list as a whole. The individual column headers
    ''' are separate String entries below.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Stammsatz-Art - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_MainType() As Text
        Get
            ' The getter returns the caption for the list as a whole. Column header captions are
            ' read separately through the String-typed lsv_clm_ properties.
            Return _lsv_MainType
        End Get
        Set(value As Text)
            _lsv_MainType = value
        End Set
    End Property
    Private _lsv_MainType As Text

#End Region

#Region "Properties List-View-Columns"

    ''' <summary>
    ''' Column captions are plain String, unlike the Text-typed labels, text boxes and list
    ''' views. Callers receive the string directly, and an unset column yields Nothing rather
    ''' than an empty caption.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode() As String
        Get
            ' The distinction between unset and empty matters here. Assigning "" makes this getter
            ' return "", while a column that was never set returns Nothing. A caller that tests
            ' with String.IsNullOrEmpty treats both cases alike, but a caller that compares with
            ' Nothing does not.
            Return _lsv_clm_MainType_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' This is a plain String field with no default. Until the setter runs, the generic matchcode
    ''' column caption is Nothing.
    ''' </summary>
    Private _lsv_clm_MainType_Matchcode As String


    ''' <summary>
    ''' There is one matchcode column per record type, in the same order as the Activate labels.
    ''' The generic lsv_clm_MainType_Matchcode above is a separate entry and is not a fallback
    ''' for these.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Kunden-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_Customer() As String
        Get
            ' This getter returns only the customer column caption. It does not fall back to the
            ' generic matchcode column caption when its own value is unset.
            Return _lsv_clm_MainType_Matchcode_Customer
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_Customer = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_Customer As String

    ''' <summary>
    ''' The distributor column is second in the per-type order, matching the position of
    ''' lbl_MainType_ActivateDistributor among the Activate labels.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Lieferant-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_Distributor() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Distributor
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_Distributor = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_Distributor As String

    ''' <summary>
    ''' Each per-type column entry carries the same three attributes. The Description names the
    ''' record type the column belongs to.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Vertreter-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_Agent() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Agent
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_Agent = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_Agent As String

    ''' <summary>
    ''' The association column caption is stored independently of the association Activate label, so
    ''' each has to be translated on its own.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Verband-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_Association() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Association
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_Association = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_Association As String

    ''' <summary>
    ''' The user column entry follows the same String get/set pattern as the other matchcode
    ''' columns.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Mitarbeiter-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_User() As String
        Get
            Return _lsv_clm_MainType_Matchcode_User
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_User = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_User As String

    ''' <summary>
    ''' The producer column is sixth in the per-type order, after the user column and before the
    ''' object column.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Hersteller-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_Producer() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Producer
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_Producer = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_Producer As String


    ''' <summary>
    ''' The object column caption, like the other per-type columns, returns Nothing until it is
    ''' assigned.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Objekt-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_Object() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Object
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_Object = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_Object As String

    ''' <summary>
    ''' The article column closes the per-type matchcode columns. Adding a record type means adding
    ''' a column entry alongside the eight that end here.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_Matchcode_Article() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Article
        End Get
        Set(value As String)
            _lsv_clm_MainType_Matchcode_Article = value
        End Set
    End Property
    Private _lsv_clm_MainType_Matchcode_Article As String

    ''' <summary>
    ''' This is the column caption paired with lbl_MainType_ActivateRecords. The two are set
    ''' independently.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - aktiviert Datensätze' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ActivateRecords() As String
        Get
            ' This getter returns only the column caption for activated records. The matching
            ' label caption lbl_MainType_ActivateRecords has to be read separately.
            Return _lsv_clm_MainType_ActivateRecords
        End Get
        Set(value As String)
            _lsv_clm_MainType_ActivateRecords = value
        End Set
    End Property
    Private _lsv_clm_MainType_ActivateRecords As String

#End Region

#Region "Properties Messages"

    ''' <summary>
    ''' Attribute arguments must be compile-time constants. Joining with vbNewLine compiles only
    ''' because it is a constant, so only constants may be added to this description.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_Delete() As String
        Get
            ' The message comes back with its #return# markers intact. For example, a stored value
            ' of "Löschen?#return#Sicher?" is returned unchanged, so turning the marker into a
            ' line break has to happen where the message is displayed.
            Return _msg_MainType_Delete
        End Get
        Set(value As String)
            ' The setter keeps the text verbatim, including any placeholder markers, so a
            ' translator's spelling of #return# reaches the caller exactly as typed.
            _msg_MainType_Delete = value
        End Set
    End Property
    Private _msg_MainType_Delete As String

    ''' <summary>
    ''' The description lists three tokens for translators: #return#, #Zeit# and #Benutzer#.
    ''' This property stores the message exactly as entered and replaces none of them itself.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_Killed() As String
        Get
            ' The tokens come back verbatim. A translation that leaves out #Benutzer# simply
            ' produces a message without the user name, and this property gives no warning about
            ' it.
            Return _msg_MainType_Killed
        End Get
        Set(value As String)
            _msg_MainType_Killed = value
        End Set
    End Property
    Private _msg_MainType_Killed As String

    ''' <summary>
    ''' This is the message for a record type that already exists. Its description names only
    ''' #return# as a token, unlike the already-deleted message.
    ''' </summary>
    <Category("MainType")>
    <Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_DoubleRecord() As String
        Get
            ' The duplicate-record message returns its stored text unchanged. Its Description
            ' names only #return#, so no time or user token is described for this message.
            Return _msg_MainType_DoubleRecord
        End Get
        Set(value As String)
            _msg_MainType_DoubleRecord = value
        End Set
    End Property
    Private _msg_MainType_DoubleRecord As String

#End Region

#Region "MainType_ArticleAllowance"

#Region "Properties Buttons Name"

    ''' <summary>
    ''' Button captions use TextType, a different type from the Text used by labels and text
    ''' boxes. Assigning a Text here does not compile.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art - Artikel-Art - Rabatt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MainType_ArticleAllowance() As TextType
        Get
            ' The getter returns the TextType value as it stands, with no fallback when it is
            ' unset.
            Return _btn_MainType_ArticleAllowance
        End Get
        Set(value As TextType)
            ' Unlike btn_Main_Agent_AdditionalInfo in another part of this class, this setter has
            ' no Nothing check. Assigning Nothing clears the stored button caption.
            _btn_MainType_ArticleAllowance = value
        End Set
    End Property
    Private _btn_MainType_ArticleAllowance As TextType

#End Region

#Region "Properties Labels Captions"

    ''' <summary>
    ''' Entries for the discount-rule screen are grouped under the separate
    ''' "MainType_ArticleAllowance" category so they appear apart from the MainType entries.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_Headline() As Text
        Get
            ' This getter returns the headline for the discount-rule screen. It is stored apart
            ' from lbl_MainType_Article_Headline_Selction in the MainType group.
            Return _lbl_MainType_ArticleAllowance_Headline
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_Headline = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_Headline As Text

    ''' <summary>
    ''' This is the headline above the discount rule list. It is distinct from
    ''' lbl_MainType_ArticleAllowance_Headline, which is the screen headline.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_Headline_Register() As Text
        Get
            ' This getter returns the list headline only. The screen headline has to be read
            ' through lbl_MainType_ArticleAllowance_Headline.
            Return _lbl_MainType_ArticleAllowance_Headline_Register
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_Headline_Register = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_Headline_Register As Text

    ''' <summary>
    ''' This label has a matching text box entry, txt_MainType_ArticleAllowance_ArticleType. The
    ''' same label and text box pairing holds for price category, document note and standard
    ''' discount.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Artikel-Art Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_ArticleType() As Text
        Get
            ' This label caption and its text box caption are stored in separate fields, so
            ' filling this one does not fill txt_MainType_ArticleAllowance_ArticleType.
            Return _lbl_MainType_ArticleAllowance_ArticleType
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_ArticleType = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_ArticleType As Text

    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_PriceCategory() As Text
        Get
            ' The price category label is read from its own field. Its text box counterpart is
            ' txt_MainType_ArticleAllowance_PriceCategory.
            Return _lbl_MainType_ArticleAllowance_PriceCategory
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_PriceCategory = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_PriceCategory As Text

    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_DocumentNote() As Text
        Get
            ' The document note label follows the same label and text box pairing, with
            ' txt_MainType_ArticleAllowance_DocumentNote as its partner.
            Return _lbl_MainType_ArticleAllowance_DocumentNote
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_DocumentNote = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_DocumentNote As Text

    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Standard-Rabatt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_AllowanceStandard() As Text
        Get
            ' The standard discount label is the last of the four paired labels in this group. Its
            ' text box partner is txt_MainType_ArticleAllowance_AllowanceStandard.
            Return _lbl_MainType_ArticleAllowance_AllowanceStandard
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_AllowanceStandard = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_AllowanceStandard As Text

    ''' <summary>
    ''' The scale headline and the discount headline below it are two separate captions, each with
    ''' its own field.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Staffel - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_Scale_Headline() As Text
        Get
            ' This getter returns only the scale headline. Leaving it unset does not affect the
            ' discount headline that follows.
            Return _lbl_MainType_ArticleAllowance_Scale_Headline
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_Scale_Headline = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_Scale_Headline As Text

    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Rabatt - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleAllowance_Allowance_Headline() As Text
        Get
            ' This getter returns the discount headline as stored, with no fallback to the scale
            ' headline or the screen headline.
            Return _lbl_MainType_ArticleAllowance_Allowance_Headline
        End Get
        Set(value As Text)
            _lbl_MainType_ArticleAllowance_Allowance_Headline = value
        End Set
    End Property
    Private _lbl_MainType_ArticleAllowance_Allowance_Headline As Text

#End Region


#Region "Properties TextBox Name"

    ''' <summary>
    ''' This entry is the text box partner of lbl_MainType_ArticleAllowance_ArticleType. It sits in
    ''' the "MainType_ArticleAllowance" category so that it is grouped with that label in the
    ''' property grid.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des LabTextfeldesels für 'Stammsatz-Art - Artikel-Art - Rabatt - Artikel-Art Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleAllowance_ArticleType() As Text
        Get
            ' This getter returns the caption stored for this text box. It does not read the
            ' paired label's value.
            Return _txt_MainType_ArticleAllowance_ArticleType
        End Get
        Set(value As Text)
            _txt_MainType_ArticleAllowance_ArticleType = value
        End Set
    End Property
    Private _txt_MainType_ArticleAllowance_ArticleType As Text

    ''' <summary>
    ''' The price category text box caption is stored apart from its label caption, and each needs
    ''' its own translation.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Rabatt - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleAllowance_PriceCategory() As Text
        Get
            Return _txt_MainType_ArticleAllowance_PriceCategory
        End Get
        Set(value As Text)
            _txt_MainType_ArticleAllowance_PriceCategory = value
        End Set
    End Property
    Private _txt_MainType_ArticleAllowance_PriceCategory As Text

    ''' <summary>
    ''' The document note text box entry follows the same plain get/set pattern, with no link to the
    ''' label value.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Rabatt - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleAllowance_DocumentNote() As Text
        Get
            Return _txt_MainType_ArticleAllowance_DocumentNote
        End Get
        Set(value As Text)
            _txt_MainType_ArticleAllowance_DocumentNote = value
        End Set
    End Property
    Private _txt_MainType_ArticleAllowance_DocumentNote As Text

    ''' <summary>
    ''' The standard discount text box is the fourth of the text box entries on the discount-rule
    ''' screen, matching the fourth paired label.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Rabatt - Standard-Rabatt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleAllowance_AllowanceStandard() As Text
        Get
            Return _txt_MainType_ArticleAllowance_AllowanceStandard
        End Get
        Set(value As Text)
            _txt_MainType_ArticleAllowance_AllowanceStandard = value
        End Set
    End Property
    Private _txt_MainType_ArticleAllowance_AllowanceStandard As Text

#End Region

#Region "Properties ListView Name"

    ''' <summary>
    ''' This is the caption for the discount rule list. No column entries for this list exist in
    ''' this class, so column headers for it must come from elsewhere or stay unset.
    ''' </summary>
    <Category("MainType_ArticleAllowance")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Stammsatz-Art - Artikel-Art - Rabatt - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_MainType_ArticleAllowance() As Text
        Get
            ' This getter returns the caption for the discount rule list. It stays Nothing until
            ' assigned, like the other entries.
            Return _lsv_MainType_ArticleAllowance
        End Get
        Set(value As Text)
            _lsv_MainType_ArticleAllowance = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last backing field in this part of the class. Like the others, it is written
    ''' only through its setter or by another part of the partial class.
    ''' </summary>
    Private _lsv_MainType_ArticleAllowance As Text

#End Region

#End Region

#End Region

#End Region

#End Region


End Class
