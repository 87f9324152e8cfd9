' Stores the English wording for the main-type screens and the article-allowance screen as
' overrides of LanguageOptions properties, laid out for editing in a property grid. Every property
' is a pass-through: Get returns a private backing field and Set writes the incoming value to it
' without checks. There is no other shared state and no required call order. The
' System.ComponentModel attributes on each property control how it appears and is saved: Category
' sets its group in the grid, Description sets the help text, and
' DesignerSerializationVisibility.Content tells the designer serializer to write out the object's
' contents.
Imports System.ComponentModel

' Language options for english language setting
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions


#Region "Stammsatz - MainType"

#Region "Stammdatensatz - MainType - Stammsatz-Art - Main"

    ''' <summary>
    ''' This is the first of eight list-headline properties, one for each record kind: customer,
    ''' distributor, agent, association, user, producer, object and article. Because the member is
    ''' Overrides, its name, including the spelling Selction, and its type Text must match the base
    ''' declaration exactly. Renaming or retyping it here alone stops the class compiling.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Kunden-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Customer_Headline_Selction() As Text
        Get
            ' Returns whatever the field holds with no fallback or lazy creation, so a value that
            ' was never assigned comes back as the field's default.
            Return _lbl_MainType_Customer_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            ' Nothing is not rejected; it is stored and returned by the next Get.
            _lbl_MainType_Customer_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' The Category text 'MainType' groups this entry with the rest of this region in the grid. It
    ''' follows the same pass-through pattern as the customer headline.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Lieferanten-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Distributor_Headline_Selction() As Text
        Get
            Return _lbl_MainType_Distributor_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            ' Setting a value replaces the previous one; no change notification is raised, so a
            ' screen already showing the old text is not told about the change here.
            _lbl_MainType_Distributor_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' The grid shows the Description string in its help pane when this entry is selected, so it is
    ''' the editor's main hint about where this agent headline is used.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Vertreter-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Agent_Headline_Selction() As Text
        Get
            Return _lbl_MainType_Agent_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_Agent_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the association headline, and it keeps the same attribute triple as its neighbours;
    ''' dropping Content would change how the designer serializer treats the value.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Verband-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Association_Headline_Selction() As Text
        Get
            Return _lbl_MainType_Association_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_Association_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the user list headline; the Description calls the kind Mitarbeiter.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Mitarbeiter-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_User_Headline_Selction() As Text
        Get
            Return _lbl_MainType_User_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_User_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the producer list headline, written and read unchanged like the others.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Hersteller-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Producer_Headline_Selction() As Text
        Get
            Return _lbl_MainType_Producer_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_Producer_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the object list headline.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Objekt-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Object_Headline_Selction() As Text
        Get
            Return _lbl_MainType_Object_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_Object_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the article list headline, the last of the eight; the allowance properties for this
    ''' kind follow in the second region.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Article_Headline_Selction() As Text
        Get
            Return _lbl_MainType_Article_Headline_Selction
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_Article_Headline_Selction = Value
        End Set
    End Property

    ''' <summary>
    ''' This label for the matchcode field is separate from the text box property
    ''' txt_MainType_Matchcode and the list column lsv_clm_MainType_Matchcode. The three can
    ''' therefore carry different wording.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_Matchcode() As Text
        Get
            Return _lbl_MainType_Matchcode
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of eight per-kind 'active' labels, in the same kind order as the
    ''' headlines. ActivateRecords further down is a separate, general entry and not a ninth kind.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Kunde - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateCustomer() As Text
        Get
            Return _lbl_MainType_ActivateCustomer
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateCustomer = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the active label for distributors.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Lieferant - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateDistributor() As Text
        Get
            Return _lbl_MainType_ActivateDistributor
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateDistributor = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the active label for agents.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Vertreter - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateAgent() As Text
        Get
            Return _lbl_MainType_ActivateAgent
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateAgent = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the active label for associations.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Verband - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateAssociation() As Text
        Get
            Return _lbl_MainType_ActivateAssociation
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateAssociation = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the active label for users.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Mitarbeiter - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateUser() As Text
        Get
            Return _lbl_MainType_ActivateUser
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateUser = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the active label for producers.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Hersteller - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateProducer() As Text
        Get
            Return _lbl_MainType_ActivateProducer
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateProducer = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the active label for objects.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Objekt - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateObject() As Text
        Get
            Return _lbl_MainType_ActivateObject
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateObject = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the active label for articles.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel - Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateArticle() As Text
        Get
            Return _lbl_MainType_ActivateArticle
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateArticle = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a general label for activated records that is not tied to one kind; its list-column
    ''' counterpart is lsv_clm_MainType_ActivateRecords.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Aktiviert Datensatz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ActivateRecords() As Text
        Get
            Return _lbl_MainType_ActivateRecords
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ActivateRecords = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description tells editors that this delivery-time label only shows for the article kind.
    ''' Nothing in this property enforces that: it returns its value whatever kind is selected.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Allgemeine Lieferzeit in Tagen - nur bei Stammsatz-Art Artikel sichtbar' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_DeliveryTime() As Text
        Get
            Return _lbl_MainType_DeliveryTime
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_DeliveryTime = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for disabling cash on delivery. Like the delivery time, the Description
    ''' marks it as article-only, which is a note to editors and not a rule kept here.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Deaktiviere Zahlungsart Nachnahme - nur bei Stammsatz-Art Artikel sichtbar' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_DisableCashOnDelivery() As Text
        Get
            Return _lbl_MainType_DisableCashOnDelivery
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_DisableCashOnDelivery = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for free shipping, also described as article-only; the property itself
    ''' does not check the kind.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Versandkostenfrei - nur bei Stammsatz-Art Artikel sichtbar' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_FreeOfShippingCosts() As Text
        Get
            Return _lbl_MainType_FreeOfShippingCosts
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_FreeOfShippingCosts = Value
        End Set
    End Property


    ''' <summary>
    ''' The text box properties use the same Text type as the labels, so the grid edits both alike;
    ''' only the Description wording tells them apart.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MainType_Matchcode() As Text
        Get
            Return _txt_MainType_Matchcode
        End Get
        Set(ByVal Value As Text)
            _txt_MainType_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' This text box pairs with the delivery-time label above and carries the same article-only
    ''' note in its Description.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Allgemeine Lieferzeit in Tagen - nur bei Stammsatz-Art Artikel sichtbar' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MainType_DeliveryTime() As Text
        Get
            Return _txt_MainType_DeliveryTime
        End Get
        Set(ByVal Value As Text)
            _txt_MainType_DeliveryTime = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the list view's own entry and is typed Text. The column captions that follow are
    ''' typed String, so they are edited as plain strings in the grid.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View für 'Stammsatz-Art - Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_MainType() As Text
        Get
            Return _lsv_MainType
        End Get
        Set(ByVal Value As Text)
            _lsv_MainType = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the general matchcode column; its type String must match the base override, so
    ''' giving it the richer Text type means changing the base declaration too.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode() As String
        Get
            Return _lsv_clm_MainType_Matchcode
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for customers and the first of eight per-kind columns, in the
    ''' same order as the headlines.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Kunden-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_Customer() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Customer
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_Customer = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for distributors.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Lieferant-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_Distributor() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Distributor
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_Distributor = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for agents.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Vertreter-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_Agent() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Agent
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_Agent = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for associations.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Verband-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_Association() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Association
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_Association = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for users.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Mitarbeiter-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_User() As String
        Get
            Return _lsv_clm_MainType_Matchcode_User
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_User = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for producers.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Hersteller-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_Producer() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Producer
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_Producer = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for objects.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Objekt-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_Object() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Object
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_Object = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the matchcode column for articles, the last per-kind column.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_Matchcode_Article() As String
        Get
            Return _lsv_clm_MainType_Matchcode_Article
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_Matchcode_Article = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the column caption for the activated-records flag and is the String counterpart of
    ''' the ActivateRecords label.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - aktiviert Datensätze' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MainType_ActivateRecords() As String
        Get
            Return _lsv_clm_MainType_ActivateRecords
        End Get
        Set(ByVal Value As String)
            _lsv_clm_MainType_ActivateRecords = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description joins two constants with &amp; and vbNewLine. VB accepts this as an
    ''' attribute argument because the whole expression is a compile-time constant, and the break
    ''' shows in the help pane. The #return# token stays in the stored text as entered.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Löschen' ein." & vbNewLine _
                & "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MainType_Delete() As String
        Get
            ' The message is returned verbatim and no token is replaced here, so a stored value
            ' with #return# still holds that literal token when read.
            Return _msg_MainType_Delete
        End Get
        Set(ByVal Value As String)
            _msg_MainType_Delete = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description lists three tokens for this already-deleted message. For example, a stored
    ''' 'Deleted #Zeit##return#by #Benutzer#' comes back from Get with all three tokens still in
    ''' place.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Bereits Gelöscht' ein." & vbNewLine _
                & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MainType_Killed() As String
        Get
            ' The getter does no formatting of the deletion time or user; it hands back the raw
            ' template.
            Return _msg_MainType_Killed
        End Get
        Set(ByVal Value As String)
            _msg_MainType_Killed = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the duplicate-record message and offers only the #return# token, like the delete
    ''' message.
    ''' </summary>
    <Category("MainType"),
    Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Bereits Vorhanden' ein." & vbNewLine _
                & "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MainType_DoubleRecord() As String
        Get
            Return _msg_MainType_DoubleRecord
        End Get
        Set(ByVal Value As String)
            _msg_MainType_DoubleRecord = Value
        End Set
    End Property

#End Region

#Region "Stammsatz - MainType - Stammsatz-Art - Article - Allowance"

    ''' <summary>
    ''' The category changes to 'MainType_ArticleAllowance' here, so the grid shows this region as a
    ''' separate group. This button caption is the only TextType property in the file, and the
    ''' override fixes that type to the base declaration.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art - Artikel-Art - Rabatt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_MainType_ArticleAllowance() As TextType
        Get
            ' Returns the stored TextType value as is, like the Text-typed getters.
            Return _btn_MainType_ArticleAllowance
        End Get
        Set(ByVal Value As TextType)
            _btn_MainType_ArticleAllowance = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the main headline for the allowance screen; the next property covers the headline of
    ''' its list.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_Headline() As Text
        Get
            Return _lbl_MainType_ArticleAllowance_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' This headline is for the allowance list. Its name ends in Register, while the matching
    ''' main-type headlines end in Selction, so the names cannot be derived from one pattern.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_Headline_Register() As Text
        Get
            Return _lbl_MainType_ArticleAllowance_Headline_Register
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_Headline_Register = Value
        End Set
    End Property

    ''' <summary>
    ''' This label names the article-type matchcode on the allowance screen. Its text box
    ''' counterpart is txt_MainType_ArticleAllowance_ArticleType at the end of the region.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Artikel-Art Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_ArticleType() As Text
        Get
            Return _lbl_MainType_ArticleAllowance_ArticleType
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_ArticleType = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the price-category label on the allowance screen.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Preiskategorie' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_PriceCategory() As Text
        Get
            Return _lbl_MainType_ArticleAllowance_PriceCategory
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_PriceCategory = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the document-note label on the allowance screen.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Beleg-Merkmal' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_DocumentNote() As Text
        Get
            Return _lbl_MainType_ArticleAllowance_DocumentNote
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_DocumentNote = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the standard-allowance label on the allowance screen.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Standard-Rabatt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_AllowanceStandard() As Text
        Get
            Return _lbl_MainType_ArticleAllowance_AllowanceStandard
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_AllowanceStandard = Value
        End Set
    End Property

    ''' <summary>
    ''' The category text here is 'MainType_ArticleAllowance', as on the other entries of this
    ''' region. The property grid groups entries by exact category text, so this entry and the
    ''' next one show up with them. Editing the string moves them to another group.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Staffel - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_Scale_Headline() As Text
        Get
            ' Like the other getters, this returns the field directly; the category note above
            ' affects only grid grouping, not the value.
            Return _lbl_MainType_ArticleAllowance_Scale_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_Scale_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' This uses the same category text as the entry above, so the two stay grouped together.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Rabatt - Rabatt - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MainType_ArticleAllowance_Allowance_Headline() As Text
        Get
            ' This is the headline for the allowance section; it is separate from the scale
            ' headline above and from the screen headline.
            Return _lbl_MainType_ArticleAllowance_Allowance_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_MainType_ArticleAllowance_Allowance_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the only text box entry in the allowance region. It pairs with the article-type
    ''' label and shares its Text type.
    ''' </summary>
    <Category("MainType_ArticleAllowance"),
    Description("Hier geben Sie die Beschriftung des LabTextfeldesels für 'Stammsatz-Art - Artikel-Art - Rabatt - Artikel-Art Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MainType_ArticleAllowance_ArticleType() As Text
        Get
            Return _txt_MainType_ArticleAllowance_ArticleType
        End Get
        Set(ByVal Value As Text)
            ' Stores the value unchanged, like every setter in this file; no neighbouring property
            ' is updated with it.
            _txt_MainType_ArticleAllowance_ArticleType = Value
        End Set
    End Property

#End Region

#End Region

End Class
