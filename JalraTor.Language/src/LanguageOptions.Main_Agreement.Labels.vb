' Declares the agreement-related captions and tooltips of LanguageOptions as designer-editable
' properties, so a property grid can group each one under its Category and show its German
' Description. Two search headlines and their tooltips are plain String properties over private
' backing fields. The Text-valued labels are of two kinds: auto-implemented properties, and
' properties that wrap an underscore-prefixed field behind a setter that ignores Nothing. Every
' member is Overridable, so a derived language class can replace any caption's storage or setter
' logic.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Content visibility makes the designer serialize the members of the Text object instead of
    ''' the property reference itself. Being auto-implemented, this label stores whatever is
    ''' assigned, Nothing included.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - MBA-Listung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Object_Agreement_MBA_Listing_Headline As Text

    ''' <summary>
    ''' The String captions carry no DesignerSerializationVisibility attribute, so the designer uses
    ''' its default visibility and persists the string value directly.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach VertragsDaten des Kunden' an.")>
    Public Overridable Property LabelHeadline_MainAgreementSearch_1Normal As String
        Get
            ' Returns the private field as it stands, which is Nothing if no caption was ever
            ' assigned.
            Return LabelHeadline_MainAgreementSearch_1Normal_Private
        End Get
        Set(value As String)
            ' This setter has no null check, so assigning Nothing clears the headline; the guarded
            ' Text setters further down behave differently.
            LabelHeadline_MainAgreementSearch_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The 3ToolTipNormal suffix pairs this tooltip with the 1Normal headline above. The two values
    ''' are stored in separate fields, so changing one never updates the other.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach VertragsDaten des Kunden' an.")>
    Public Overridable Property LabelHeadline_MainAgreementSearch_3ToolTipNormal As String
        Get
            ' Plain pass-through getter with no fallback to the headline text when the tooltip is
            ' empty or Nothing.
            Return LabelHeadline_MainAgreementSearch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the value unchecked: Nothing and empty strings are both kept as given.
            LabelHeadline_MainAgreementSearch_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This headline and its tooltip follow the same pattern as the agreement-search pair, but read
    ''' and write their own pair of private fields.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Domain' an.")>
    Public Overridable Property LabelHeadline_MainAgreementCsInternetDomainSearch_1Normal As String
        Get
            Return LabelHeadline_MainAgreementCsInternetDomainSearch_1Normal_Private
        End Get
        Set(value As String)
            ' Like the other String setters in this file, it accepts Nothing and overwrites the
            ' previous caption.
            LabelHeadline_MainAgreementCsInternetDomainSearch_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the domain-search headline, kept apart from the headline caption in its own
    ''' field.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Domain' an.")>
    Public Overridable Property LabelHeadline_MainAgreementCsInternetDomainSearch_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainAgreementCsInternetDomainSearch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Overwrites the stored tooltip, including with Nothing.
            LabelHeadline_MainAgreementCsInternetDomainSearch_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The headline labels in this group are auto-implemented. Each holds exactly what was last
    ''' assigned, and a Nothing assignment is stored rather than ignored.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Headline As Text

    ''' <summary>
    ''' The CA headline is a separate property from the plain headline, so each can carry its own
    ''' Text.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Handelsvertretung- Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_CA_Headline As Text

    ''' <summary>
    ''' The register headline and its CA counterpart below are two more independent auto-implemented
    ''' Text properties with no shared storage.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Register_Headline As Text

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Register_CA_Headline As Text

    ''' <summary>
    ''' Filed under the Event category rather than Main_Agreement, so a property grid lists this
    ''' search label in that group instead of beside the other agreement captions.
    ''' </summary>
    <Category("Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Suche - Vertragname / Nummer / Info / Zusatzname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Search_Match As Text

    ''' <summary>
    ''' First of the guarded labels: its setter drops Nothing, so once a Text is stored it can only
    ''' be replaced by another non-null Text. An overriding class may change this behavior.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrag-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Name As Text
        Get
            ' Can still return Nothing if the field never received a value, because the guard only
            ' acts on assignment.
            Return _lbl_Main_Agreement_Name
        End Get
        Set(value As Text)
            ' Worked case: the field holds Text A and a caller or designer deserialization assigns
            ' Nothing. The If skips the assignment, so the getter still returns A. Assigning Text
            ' B replaces A.
            If value IsNot Nothing Then _lbl_Main_Agreement_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented, unlike the Name and Number labels around it, so assigning Nothing here
    ''' does replace the stored value.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Zusatzname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_AdditionalName As Text

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrag-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Number As Text
        Get
            ' Returns the guarded field backing the agreement-number caption.
            Return _lbl_Main_Agreement_Number
        End Get
        Set(value As Text)
            ' Same null guard as the name label: a Nothing assignment leaves the current Text in
            ' place.
            If value IsNot Nothing Then _lbl_Main_Agreement_Number = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the signing date. As an auto-implemented property it has no guard.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Datum Vertragsabschluss' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Sign As Text

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrag-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Info As Text
        Get
            ' Returns the stored info-caption Text object itself, so changes made through the
            ' returned reference show up in later reads.
            Return _lbl_Main_Agreement_Info
        End Get
        Set(value As Text)
            ' Ignores Nothing, keeping the previously assigned info caption.
            If value IsNot Nothing Then _lbl_Main_Agreement_Info = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertragsanfang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_StartDate As Text
        Get
            ' Getter for the start-date caption; the date itself is not held here, only its label
            ' Text.
            Return _lbl_Main_Agreement_StartDate
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_StartDate = value
        End Set
    End Property

    ''' <summary>
    ''' Only the caption is stored here. The months mentioned in the description are not computed or
    ''' held anywhere in this property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Kündigungsfrist (Monate vor Vertragsende)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_QuitPeriod As Text
        Get
            Return _lbl_Main_Agreement_QuitPeriod
        End Get
        Set(value As Text)
            ' A Nothing assignment is skipped, so the quit-period caption survives any attempt to
            ' clear it.
            If value IsNot Nothing Then _lbl_Main_Agreement_QuitPeriod = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - beendet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Quit As Text
        Get
            ' Returns the caption for the ended flag, read from its own guarded field.
            Return _lbl_Main_Agreement_Quit
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_Quit = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Kündigungsdatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_QuitDate As Text
        Get
            ' Getter for the quit-date caption, separate from the quit-period and ended-flag
            ' labels.
            Return _lbl_Main_Agreement_QuitDate
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_QuitDate = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertragsende' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_EndDate As Text
        Get
            Return _lbl_Main_Agreement_EndDate
        End Get
        Set(value As Text)
            ' Guarded like the other date captions: only a non-null Text replaces the end-date
            ' label.
            If value IsNot Nothing Then _lbl_Main_Agreement_EndDate = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Zahlungs-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_PaymentPractice As Text
        Get
            ' Returns the payment-method caption from its backing field.
            Return _lbl_Main_Agreement_PaymentPractice
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' This label and the next two cover different parts of collective billing: the container,
    ''' booking into one, and the recipient's collective-billing agreement. Each keeps its own
    ''' guarded field.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Sammelrechnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_CollectiveBillingContainer As Text
        Get
            Return _lbl_Main_Agreement_CollectiveBillingContainer
        End Get
        Set(value As Text)
            ' Only a non-null assignment replaces the container caption.
            If value IsNot Nothing Then _lbl_Main_Agreement_CollectiveBillingContainer = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Zu einer Sammelrechnung zubuchen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_CollectiveBilling As Text
        Get
            Return _lbl_Main_Agreement_CollectiveBilling
        End Get
        Set(value As Text)
            ' Same null-skipping rule as the container caption above.
            If value IsNot Nothing Then _lbl_Main_Agreement_CollectiveBilling = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Sammelrechnungsvertrag des Empfängers (Kunde)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_CollectiveBillingMainAgreementName As Text
        Get
            Return _lbl_Main_Agreement_CollectiveBillingMainAgreementName
        End Get
        Set(value As Text)
            ' Keeps the previous Text when Nothing is assigned, like its two collective-billing
            ' neighbors.
            If value IsNot Nothing Then _lbl_Main_Agreement_CollectiveBillingMainAgreementName = value
        End Set
    End Property

    ''' <summary>
    ''' The first agent caption is guarded, while the second agent and both commission captions
    ''' below are auto-implemented. Only this one of the four rejects Nothing.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Agent As Text
        Get
            Return _lbl_Main_Agreement_Agent
        End Get
        Set(value As Text)
            ' Skips Nothing, so the agent caption cannot be cleared through this setter.
            If value IsNot Nothing Then _lbl_Main_Agreement_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented second-agent caption, which stores Nothing if assigned.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertreter 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Agent2 As Text

    ''' <summary>
    ''' Commission captions for both agents are plain auto-implemented properties with no guard.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertreter - Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_AgentProvision As Text

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertreter 2 - Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_AgentProvision2 As Text

    ''' <summary>
    ''' The billing-address caption is auto-implemented and stores any assigned value directly.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Rechnungsadresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_AddressBilling As Text

    ''' <summary>
    ''' Guarded caption for the agreement's object reference.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Objekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Object As Text
        Get
            Return _lbl_Main_Agreement_Object
        End Get
        Set(value As Text)
            ' Non-null assignments replace the stored object caption; Nothing is ignored.
            If value IsNot Nothing Then _lbl_Main_Agreement_Object = value
        End Set
    End Property

    ''' <summary>
    ''' The lock group runs from here through the billing-lock caption. Each label has its own
    ''' guarded field, so the lock flag, date, user, reason, other info and billing lock can be
    ''' renamed independently.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrag-Sperre' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Lock As Text
        Get
            Return _lbl_Main_Agreement_Lock
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_Lock = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrag gesperrt seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_LockDate As Text
        Get
            ' Returns the caption for the lock-since date.
            Return _lbl_Main_Agreement_LockDate
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_LockDate = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrag gesperrt von Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_LockUser As Text
        Get
            Return _lbl_Main_Agreement_LockUser
        End Get
        Set(value As Text)
            ' Skips Nothing so the lock-user caption keeps its last Text.
            If value IsNot Nothing Then _lbl_Main_Agreement_LockUser = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Sperr-Grund' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_LockInfo As Text
        Get
            Return _lbl_Main_Agreement_LockInfo
        End Get
        Set(value As Text)
            ' Guarded assignment of the lock-reason caption.
            If value IsNot Nothing Then _lbl_Main_Agreement_LockInfo = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Sperr-Info Sonstige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_LockInfoOther As Text
        Get
            Return _lbl_Main_Agreement_LockInfoOther
        End Get
        Set(value As Text)
            ' Same null-skipping rule for the other-lock-info caption.
            If value IsNot Nothing Then _lbl_Main_Agreement_LockInfoOther = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the lock that excludes the agreement from the automatic billing run. Only the
    ''' label lives here; the lock state itself is not stored in this property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrag für automatischen Rechnungslauf gesperrt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_LockBill As Text
        Get
            Return _lbl_Main_Agreement_LockBill
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_LockBill = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented, unlike the guarded lock captions above it, so Nothing is stored if
    ''' assigned.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Sperr-Info - Weitere - Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_LockInfoProvision As Text

    ''' <summary>
    ''' Position captions for article, quantity, price and both discount fields are guarded, while
    ''' the two surcharge captions further down are auto-implemented.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_Article As Text
        Get
            Return _lbl_Main_Agreement_Position_Article
        End Get
        Set(value As Text)
            ' A non-null Text replaces the article caption; Nothing leaves it unchanged.
            If value IsNot Nothing Then _lbl_Main_Agreement_Position_Article = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_Lot As Text
        Get
            Return _lbl_Main_Agreement_Position_Lot
        End Get
        Set(value As Text)
            ' Guarded assignment of the quantity caption.
            If value IsNot Nothing Then _lbl_Main_Agreement_Position_Lot = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_Price As Text
        Get
            Return _lbl_Main_Agreement_Position_Price
        End Get
        Set(value As Text)
            ' Skips Nothing, keeping the price caption.
            If value IsNot Nothing Then _lbl_Main_Agreement_Position_Price = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Rabatt (Prozent)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_AllowancePercent As Text
        Get
            ' Returns the caption for the discount percentage; no percentage value is stored or
            ' calculated here.
            Return _lbl_Main_Agreement_Position_AllowancePercent
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_Position_AllowancePercent = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_AllowanceSum As Text
        Get
            Return _lbl_Main_Agreement_Position_AllowanceSum
        End Get
        Set(value As Text)
            ' Guarded like the discount-percent caption above.
            If value IsNot Nothing Then _lbl_Main_Agreement_Position_AllowanceSum = value
        End Set
    End Property

    ''' <summary>
    ''' Both surcharge captions are auto-implemented, so they accept Nothing, unlike the discount
    ''' captions.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Zuschlag (%)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_AdditionalPercent As Text

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Zuschlag-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_AdditionalSum As Text

    ''' <summary>
    ''' Position-total and position-net-total captions are separate guarded fields, distinct from
    ''' the overall sum captions below.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Positions-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_PositionSum As Text
        Get
            Return _lbl_Main_Agreement_Position_PositionSum
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_Position_PositionSum = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Positions-Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Position_PositionNetSum As Text
        Get
            Return _lbl_Main_Agreement_Position_PositionNetSum
        End Get
        Set(value As Text)
            ' Ignores Nothing for the position net-total caption.
            If value IsNot Nothing Then _lbl_Main_Agreement_Position_PositionNetSum = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the overall total. Like all labels here it holds only text, not an amount.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Gesamt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Sum As Text
        Get
            Return _lbl_Main_Agreement_Sum
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' The description names a position net sum, but this property reads and writes its own field,
    ''' separate from the position-level net-sum caption above.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Position - Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_NetSum As Text
        Get
            Return _lbl_Main_Agreement_NetSum
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_NetSum = value
        End Set
    End Property

    ''' <summary>
    ''' The billing-mode and agreement-mode captions each wrap their own guarded field.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Rechnungs-Modus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_BillingMode As Text
        Get
            Return _lbl_Main_Agreement_BillingMode
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_BillingMode = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Vertrags-Modus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_AgreementMode As Text
        Get
            Return _lbl_Main_Agreement_AgreementMode
        End Get
        Set(value As Text)
            ' Keeps the existing agreement-mode caption when Nothing is assigned.
            If value IsNot Nothing Then _lbl_Main_Agreement_AgreementMode = value
        End Set
    End Property

    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Dokumente' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Documents As Text
        Get
            ' Returns the documents caption from its backing field.
            Return _lbl_Main_Agreement_Documents
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Agreement_Documents = value
        End Set
    End Property


    ''' <summary>
    ''' Domain-name caption for the agreement's internet info, using the same guarded pattern as the
    ''' other Text labels.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Domain-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainName As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainName
        End Get
        Set(value As Text)
            ' A Nothing assignment is skipped, so the domain-name caption keeps its last non-null
            ' Text.
            If value IsNot Nothing Then _lbl_Main_Agreement_InternetInfo_DomainName = value
        End Set
    End Property

End Class
