Partial Public Class LanguageOptions_English
    Inherits LanguageOptions


#Region "Language - Main-Documents"

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Freie Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Freie Beleg-Nummer' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Bill_DocumentNumber() As Text
        Get
            ' Returns the stored caption exactly as held. No fallback to another language and no
            ' default is substituted here, so a caption that was never assigned comes back as
            ' whatever the field was initialised to.
            Return Me._txt_Main_Document_Link_Bill_DocumentNumber
        End Get
        Set(ByVal value As Text)
            ' Stores the value without any check, so Nothing or an empty Text is accepted as
            ' given. No change event is raised, so a control already showing the old caption keeps
            ' it until the caption is read again.
            Me._txt_Main_Document_Link_Bill_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Datum Kd.' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Datum Kd.' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Bill_DateCustomer() As Text
        Get
            ' The Text type is fixed by the overridden base member. Changing it to String, like
            ' the list-view columns further down, would no longer match the base signature and the
            ' override would fail to compile.
            Return Me._txt_Main_Document_Link_Bill_DateCustomer
        End Get
        Set(ByVal value As Text)
            ' Only the field is replaced. The customer document date field on screen is not
            ' touched by this setter.
            Me._txt_Main_Document_Link_Bill_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Bill_NumberCustomer() As Text
        Get
            ' Because of DesignerSerializationVisibility.Content, the designer serializes the
            ' members of the object returned here rather than assigning the property itself.
            Return Me._txt_Main_Document_Link_Bill_NumberCustomer
        End Get
        Set(ByVal value As Text)
            ' Each caption has its own field, so the same wording may be stored under several
            ' properties without conflict.
            Me._txt_Main_Document_Link_Bill_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_ControlBilling_DocumentDate() As Text
        Get
            ' With Overrides, the property name must match the base member exactly. Renaming it
            ' only in this class breaks the override.
            Return Me._txt_Main_Document_ControlBilling_DocumentDate
        End Get
        Set(ByVal value As Text)
            ' The assignment affects only this instance of the English options.
            Me._txt_Main_Document_ControlBilling_DocumentDate = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Wunsch Liefer-Datum des Kunden ist Fix-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Wunsch Liefer-Datum des Kunden ist Fix-Datum' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Main_Document_DesiredDeliveryDateIsFixDate() As Text
        Get
            ' This is the checkbox caption, a different member from
            ' lsv_clm_Main_Document_DesiredDeliveryDateIsFixDate further down, which is a column
            ' header. Changing one leaves the other as it was.
            Return Me._chk_Main_Document_DesiredDeliveryDateIsFixDate
        End Get
        Set(ByVal value As Text)
            ' Only the caption is stored here. The checked state of the checkbox is not held or
            ' changed by this property.
            Me._chk_Main_Document_DesiredDeliveryDateIsFixDate = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - Alle Belege anzeigen im Bereich Kontoauszug' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - Alle Belege anzeigen im Bereich Kontoauszug' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Document_Search_AccountStatement_ShowAll() As Text
        Get
            ' The captions for the two account statement radio buttons live in separate fields.
            ' Nothing here keeps them different from each other.
            Return Me._rad_Main_Document_Search_AccountStatement_ShowAll
        End Get
        Set(ByVal value As Text)
            ' Setting this caption does not touch the ShowOnlyOpen caption, and it does not select
            ' either option.
            Me._rad_Main_Document_Search_AccountStatement_ShowAll = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - Nur offene Belege anzeigen im Bereich Kontoauszug' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - Nur offene Belege anzeigen im Bereich Kontoauszug' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Document_Search_AccountStatement_ShowOnlyOpen() As Text
        Get
            ' Returned independently of ShowAll. Both options need their own text assigned.
            Return Me._rad_Main_Document_Search_AccountStatement_ShowOnlyOpen
        End Get
        Set(ByVal value As Text)
            ' Stored as given, with no check that it differs from the ShowAll caption.
            Me._rad_Main_Document_Search_AccountStatement_ShowOnlyOpen = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Stammsatz-Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Stammsatz-Matchcode' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_MatchcodeMain() As String
        Get
            ' From here on every caption is a plain String column header, not a Text object. This
            ' matches the String signature of the overridden base members.
            Return Me._lsv_clm_Main_Document_MatchcodeMain
        End Get
        Set(ByVal value As String)
            ' Nothing and empty strings are stored unchanged. No trimming or length limit is
            ' applied to the header text.
            Me._lsv_clm_Main_Document_MatchcodeMain = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kunde-Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kunde-Matchcode' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_MatchcodeCustomer() As String
        Get
            ' Returns the customer matchcode header. It is separate from the main matchcode header
            ' above and from the distributor matchcode header below.
            Return Me._lsv_clm_Main_Document_MatchcodeCustomer
        End Get
        Set(ByVal value As String)
            ' Replaces only the customer matchcode header.
            Me._lsv_clm_Main_Document_MatchcodeCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lieferant-Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lieferant-Matchcode' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_MatchcodeDistributor() As String
        Get
            ' Distributor matchcode header. Its field is separate from
            ' lsv_clm_Main_Document_Distributor further down.
            Return Me._lsv_clm_Main_Document_MatchcodeDistributor
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_MatchcodeDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Datum' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Date() As String
        Get
            ' Document date header. It is distinct from the creation date header and from the
            ' customer document date header.
            Return Me._lsv_clm_Main_Document_Date
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Date = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Erstellungs-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Erstellungs-Datum' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_CreationDate() As String
        Get
            ' Creation date header, held apart from the document date header so that both columns
            ' can carry different text.
            Return Me._lsv_clm_Main_Document_CreationDate
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_CreationDate = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Art' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Art' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Type() As String
        Get
            ' Document type header. Only the column caption is held here, not the type values
            ' shown in the rows.
            Return Me._lsv_clm_Main_Document_Type
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Type = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Nummer' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Number() As String
        Get
            ' Document number header. It is separate from the free document number header
            ' lsv_clm_Main_Document_DocumentNumberFree.
            Return Me._lsv_clm_Main_Document_Number
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Number = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lieferant' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lieferant' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Distributor() As String
        Get
            ' Distributor header. It is separate from the distributor matchcode header above.
            Return Me._lsv_clm_Main_Document_Distributor
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vertreter' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vertreter' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Agent() As String
        Get
            ' First agent header. The second agent has its own property, so both headers can be
            ' worded differently.
            Return Me._lsv_clm_Main_Document_Agent
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vertreter 2' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vertreter 2' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Agent2() As String
        Get
            ' Second agent header. Its field is independent of lsv_clm_Main_Document_Agent.
            Return Me._lsv_clm_Main_Document_Agent2
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Agent2 = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Verband' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Verband' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Association() As String
        Get
            ' Association header, stored and returned unchanged.
            Return Me._lsv_clm_Main_Document_Association
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Association = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Merkmal' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Merkmal' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DocumentNote() As String
        Get
            ' Document note header. Only the caption is held here.
            Return Me._lsv_clm_Main_Document_DocumentNote
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Projekt' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Projekt' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Project() As String
        Get
            ' Project header. The project info column has its own property directly below.
            Return Me._lsv_clm_Main_Document_Project
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Project = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Projekt-Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Projekt-Info' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_ProjectInfo() As String
        Get
            ' Project info header, separate from the project header.
            Return Me._lsv_clm_Main_Document_ProjectInfo
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_ProjectInfo = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Objekt' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Objekt' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Object() As String
        Get
            ' Object header. The object info column has its own property below.
            Return Me._lsv_clm_Main_Document_Object
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Object = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Objek-Infot' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Objek-Infot' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_ObjectInfo() As String
        Get
            ' Object info header. The name lsv_clm_Main_Document_ObjectInfo must stay as declared
            ' in the base for the override to hold.
            Return Me._lsv_clm_Main_Document_ObjectInfo
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_ObjectInfo = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Freie Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Freie Beleg-Nummer' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DocumentNumberFree() As String
        Get
            ' Free document number header. It is independent of the document number header and of
            ' the text field caption txt_Main_Document_Link_Bill_DocumentNumber.
            Return Me._lsv_clm_Main_Document_DocumentNumberFree
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DocumentNumberFree = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vorgangs-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vorgangs-Nummer' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_ProcessNumber() As String
        Get
            ' Process number header, stored and returned unchanged.
            Return Me._lsv_clm_Main_Document_ProcessNumber
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Dat. Kunde' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Dat. Kunde' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DateCustomer() As String
        Get
            ' Customer document date header. It is a String column caption, unlike the Text-typed
            ' field caption txt_Main_Document_Link_Bill_DateCustomer.
            Return Me._lsv_clm_Main_Document_DateCustomer
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Nr. Kunde' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Nr. Kunde' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_NumberCustomer() As String
        Get
            ' Customer document number header. It is kept separate from the Text-typed caption
            ' txt_Main_Document_Link_Bill_NumberCustomer.
            Return Me._lsv_clm_Main_Document_NumberCustomer
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kundezeichen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kundezeichen' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_CustomerMark() As String
        Get
            ' Customer mark header, stored and returned unchanged.
            Return Me._lsv_clm_Main_Document_CustomerMark
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_CustomerMark = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungs-Art' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_PaymentPractice() As String
        Get
            ' Payment practice header. The credit card closed column has its own property directly
            ' below.
            Return Me._lsv_clm_Main_Document_PaymentPractice
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kreditkartenzahlung abgeschlossen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kreditkartenzahlung abgeschlossen' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_PaymentPractice_PerCreditCardClosed() As String
        Get
            ' Header for the credit card payment closed column. It is separate from the general
            ' payment practice header.
            Return Me._lsv_clm_Main_Document_PaymentPractice_PerCreditCardClosed
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_PaymentPractice_PerCreditCardClosed = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Liefer-Art' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Liefer-Art' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DeliveryCondition() As String
        Get
            ' Delivery condition header. The dispatch header is held in a different field.
            Return Me._lsv_clm_Main_Document_DeliveryCondition
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DeliveryCondition = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Versand-Art' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Versand-Art' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Dispatch() As String
        Get
            ' Dispatch header. The dispatch info column has its own property below.
            Return Me._lsv_clm_Main_Document_Dispatch
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Dispatch = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Versand-Art Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Versand-Art Info' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DispatchInfo() As String
        Get
            ' Dispatch info header, separate from the dispatch header.
            Return Me._lsv_clm_Main_Document_DispatchInfo
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DispatchInfo = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliches Lieferdatum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliches Lieferdatum' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_ExpectedDeliveryDate() As String
        Get
            ' Expected delivery date header. The calendar week and info columns for expected
            ' delivery each have their own property.
            Return Me._lsv_clm_Main_Document_ExpectedDeliveryDate
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_ExpectedDeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliche Lieferwoche (KW)' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliche Lieferwoche (KW)' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_ExpectedDeliveryCalendarWeek() As String
        Get
            ' Expected delivery calendar week header. It is independent of the expected delivery
            ' date header.
            Return Me._lsv_clm_Main_Document_ExpectedDeliveryCalendarWeek
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_ExpectedDeliveryCalendarWeek = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliche Liefer-Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliche Liefer-Info' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_ExpectedDeliveryInfo() As String
        Get
            ' Expected delivery info header, stored and returned unchanged.
            Return Me._lsv_clm_Main_Document_ExpectedDeliveryInfo
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_ExpectedDeliveryInfo = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferdatum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferdatum' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DesiredDeliveryDate() As String
        Get
            ' Desired delivery date header. It is separate from the expected delivery date header,
            ' so the two columns can be told apart.
            Return Me._lsv_clm_Main_Document_DesiredDeliveryDate
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DesiredDeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferwoche (KW)' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferwoche (KW)' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DesiredDeliveryCalendarWeek() As String
        Get
            ' Desired delivery calendar week header, independent of the expected delivery calendar
            ' week header.
            Return Me._lsv_clm_Main_Document_DesiredDeliveryCalendarWeek
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DesiredDeliveryCalendarWeek = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferdatum = Fixdatum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferdatum = Fixdatum' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DesiredDeliveryDateIsFixDate() As String
        Get
            ' Column header for the fixed desired delivery date flag. The checkbox caption
            ' chk_Main_Document_DesiredDeliveryDateIsFixDate is held separately.
            Return Me._lsv_clm_Main_Document_DesiredDeliveryDateIsFixDate
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DesiredDeliveryDateIsFixDate = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Liefer-Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Liefer-Info' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_DesiredDeliveryInfo() As String
        Get
            ' Desired delivery info header, stored and returned unchanged.
            Return Me._lsv_clm_Main_Document_DesiredDeliveryInfo
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_DesiredDeliveryInfo = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Saison' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Saison' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Saison() As String
        Get
            ' Season header. The season year column has its own property below.
            Return Me._lsv_clm_Main_Document_Saison
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Saison = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Saison-Jahr' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Saison-Jahr' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SaisonYear() As String
        Get
            ' Season year header, separate from the season header.
            Return Me._lsv_clm_Main_Document_SaisonYear
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_SaisonYear = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_Sum() As String
        Get
            ' Sum header. The net, allowance and total sums each have their own header property.
            Return Me._lsv_clm_Main_Document_Sum
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Netto-Summe' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Netto-Summe' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumNet() As String
        Get
            ' Net sum header, independent of the sum and total sum headers.
            Return Me._lsv_clm_Main_Document_SumNet
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_SumNet = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rabatt-Summe' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rabatt-Summe' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumAllowance() As String
        Get
            ' First allowance sum header. The second allowance sum has its own property.
            Return Me._lsv_clm_Main_Document_SumAllowance
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_SumAllowance = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rabatt-Summe 2' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rabatt-Summe 2' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumAllowance2() As String
        Get
            ' Second allowance sum header. Its field is independent of
            ' lsv_clm_Main_Document_SumAllowance.
            Return Me._lsv_clm_Main_Document_SumAllowance2
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Main_Document_SumAllowance2 = value
        End Set
    End Property

    ''' <summary>
    ''' [de]
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Total-Summe' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Total-Summe' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_SumTotal() As String
        Get
            ' Total sum header, stored and returned unchanged like every other caption in this
            ' class.
            Return Me._lsv_clm_Main_Document_SumTotal
        End Get
        Set(ByVal value As String)
            ' Last setter in this region. Like the others, it only assigns the field and raises no
            ' notification.
            Me._lsv_clm_Main_Document_SumTotal = value
        End Set
    End Property

#End Region

End Class
