' Holds the captions for the workflow program's default-settings inlay, as properties of the
' language options class. It covers agent, association and employee default labels,
' city-from-standard-address options, duplicate-check fields and customer text-field captions.
' Each property wraps a Text kept in a backing field of the class: callers read it to caption a
' control and assign it to change the caption. The attributes let a property grid group each entry
' by Category and show the German Description as help, and they make the designer serialize the
' Text object's contents rather than the reference. Setters differ: some drop Nothing and keep the
' previous Text, while others store whatever they receive, Nothing included.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_Program"

#Region "Voreinstellung Inlay-Masterdaten (MAIN)"

#Region "Vertreter"

    ''' <summary>
    ''' Caption for the agent's default country. The setter ignores Nothing, so an incomplete
    ''' language source cannot blank a caption that is already stored. Because the property is
    ''' Overridable, a derived language class can return its own Text instead of the field.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - Standard Land' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_AgentState As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AgentState
        End Get
        Set(value As Text)
            ' This check is the whole guard. If the field holds a Text and the caller assigns
            ' Nothing, the setter returns without touching the field and the getter still yields
            ' the earlier Text. The caller gets no sign that its assignment was dropped.
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AgentState = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for the agent's default language. It uses the same keep-on-Nothing setter as the
    ''' country caption, so both can be filled from a language set that supplies only one of them
    ''' without losing the other.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - Standard Sprache' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_AgentLanguage As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AgentLanguage
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AgentLanguage = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for the agent's default master-record type. With Content serialization, the designer
    ''' writes out the members of the Text object held here rather than assigning a new object to
    ''' the property, so the Text instance itself must exist when designer code runs.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - Standard Vertreter-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_AgentMainType As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AgentMainType
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AgentMainType = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for the option that creates an address for an agent automatically. Its setter is
    ''' null-guarded like the other agent captions, which keeps a previously loaded caption when a
    ''' later assignment passes Nothing.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - automatisches Anlegen von Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_AgentAutomaticAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AgentAutomaticAddress
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AgentAutomaticAddress = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for the field that defines what the agent's match code is built from. The
    ''' Description attribute text is what a property grid shows as help for this entry; the getter
    ''' itself does no lookup and simply returns the stored Text.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - Matchcode bestehend aus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_AgentAutomaticMatchCode As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AgentAutomaticMatchCode
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AgentAutomaticMatchCode = value
            End If
        End Set
    End Property

#End Region

#Region "Verband"

    ''' <summary>
    ''' First caption of the association group: the default address type. It uses the same
    ''' Nothing-ignoring setter as the agent group, so assigning Nothing leaves whatever Text was
    ''' stored before.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Verband - Standard Adress-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_AssociationAddressCharacter As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AssociationAddressCharacter
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AssociationAddressCharacter = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Association default country caption. Its Description omits the "Workflow - Programm" prefix
    ''' that most neighbours carry, but the Category is still Workflow_Program, so a property grid
    ''' lists it in the same group as the other association captions.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Verband - Standard Land' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_AssociationState As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AssociationState
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AssociationState = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Association default language caption. Assigning a non-Nothing Text replaces the stored
    ''' reference outright; the old Text is not merged or copied into the new one.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Verband - Standard Sprache' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_AssociationLanguage As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AssociationLanguage
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AssociationLanguage = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for the association's default master-record type. Overridable allows a subclass to
    ''' compute or substitute the caption, in which case the backing field is bypassed for reads
    ''' through this property.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Verband - Standard Verband-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_AssociationMainType As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AssociationMainType
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AssociationMainType = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for automatic address creation in the association defaults. Null-guarded setter: for
    ''' example, loading a language set where this entry is Nothing after one where it was set keeps
    ''' the first caption.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Verband - automatisches Anlegen von Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_AssociationAutomaticAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AssociationAutomaticAddress
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AssociationAutomaticAddress = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for the association's match-code composition field. It closes the association group;
    ''' all six association captions share the Workflow_Program category and the Nothing-ignoring
    ''' setter.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Verband - Matchcode bestehend aus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_AssociationAutomaticMatchCode As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_AssociationAutomaticMatchCode
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_AssociationAutomaticMatchCode = value
            End If
        End Set
    End Property

#End Region

#Region "Mitarbeiter"

    ''' <summary>
    ''' First employee caption: the default address type. The employee group repeats the association
    ''' layout entry for entry, with the same category and setter behaviour.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Adress-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_UserAddressCharacter As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_UserAddressCharacter
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_UserAddressCharacter = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Employee default country caption. The getter returns the stored reference directly, so a
    ''' caller that changes members of the returned Text changes the caption held by this object.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Land' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_UserState As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_UserState
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_UserState = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Employee default language caption. As with the other guarded setters, the property cannot be
    ''' cleared by assigning Nothing; only a different Text object replaces it.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Sprache' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_UserLanguage As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_UserLanguage
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_UserLanguage = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Caption for the employee's default master-record type. Content serialization means
    ''' designer-generated code sets members of this Text rather than constructing a replacement and
    ''' assigning it here.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Mitarbeiter-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_UserMainType As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_UserMainType
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_UserMainType = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Employee automatic-address caption. Its Description drops the "Workflow - Programm" prefix,
    ''' but that string is only help text for the property grid and has no effect on how the value
    ''' is stored or read.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Voreinstellung Mitarbeiter - automatisches Anlegen von Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_UserAutomaticAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_UserAutomaticAddress
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_UserAutomaticAddress = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Employee match-code caption. Its Description does not name the employee group, so in a
    ''' property grid the property name is the only thing that tells this entry apart from the agent
    ''' and association match-code captions.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Matchcode bestehend aus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_UserAutomaticMatchCode As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_UserAutomaticMatchCode
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_UserAutomaticMatchCode = value
            End If
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Caption for taking the customer's city from the standard address. Unlike the captions above,
    ''' this setter has no Nothing check, so assigning Nothing replaces the stored Text and later
    ''' reads return Nothing. Its Category puts it in the DefaultArticleInlay group of a property
    ''' grid, not in Workflow_Program.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Kunde-Voreinstellung - Ort übernehmen aus Standard-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_Customer_DefaultCityFromStandardAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_Customer_DefaultCityFromStandardAddress
        End Get
        Set(value As Text)
            ' Stores the value without a check. For example, an assignment of Nothing clears a
            ' caption that was set earlier, so anything that captions a control from the getter
            ' must cope with Nothing.
            Me._lbl_Workflow_Program_DefaultMainInlay_Customer_DefaultCityFromStandardAddress = value

        End Set
    End Property


    ''' <summary>
    ''' City-from-standard-address caption for distributors. It shares the unconditional setter and
    ''' the DefaultArticleInlay category with the other six city captions in this run.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Lieferant-Voreinstellung - Ort übernehmen aus Standard-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_Distributor_DefaultCityFromStandardAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_Distributor_DefaultCityFromStandardAddress
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_Distributor_DefaultCityFromStandardAddress = value

        End Set
    End Property


    ''' <summary>
    ''' City-from-standard-address caption for agents. This one is separate from the agent default
    ''' captions in the first group, which use a different category and a null-guarded setter.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Vertreter-Voreinstellung - Ort übernehmen aus Standard-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_Agent_DefaultCityFromStandardAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_Agent_DefaultCityFromStandardAddress
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_Agent_DefaultCityFromStandardAddress = value

        End Set
    End Property


    ''' <summary>
    ''' City-from-standard-address caption for associations. Because the setter accepts Nothing,
    ''' this caption and the null-guarded association captions behave differently when a language
    ''' set lacks an entry.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Verband-Voreinstellung - Ort übernehmen aus Standard-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_Association_DefaultCityFromStandardAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_Association_DefaultCityFromStandardAddress
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_Association_DefaultCityFromStandardAddress = value

        End Set
    End Property


    ''' <summary>
    ''' City-from-standard-address caption for employees. Assignment replaces the reference; the
    ''' previous Text object is simply no longer held by this property.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Mitarbeiter-Voreinstellung - Ort übernehmen aus Standard-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_User_DefaultCityFromStandardAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_User_DefaultCityFromStandardAddress
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_User_DefaultCityFromStandardAddress = value

        End Set
    End Property


    ''' <summary>
    ''' City-from-standard-address caption for producers. This entry covers a kind of master record
    ''' that has no dedicated default-caption group in this class.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Hersteller-Voreinstellung - Ort übernehmen aus Standard-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_Producer_DefaultCityFromStandardAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_Producer_DefaultCityFromStandardAddress
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_Producer_DefaultCityFromStandardAddress = value

        End Set
    End Property


    ''' <summary>
    ''' City-from-standard-address caption for objects, the last of the seven city captions. Like
    ''' the others, it is Overridable, grouped under DefaultArticleInlay, and stores Nothing if
    ''' given Nothing.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Objekt-Voreinstellung - Ort übernehmen aus Standard-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_Object_DefaultCityFromStandardAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_Object_DefaultCityFromStandardAddress
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_Object_DefaultCityFromStandardAddress = value

        End Set
    End Property


#End Region

#Region "Voreinstellung Inlay-Doppel-Kontrolle (DEFAULT)"

    ''' <summary>
    ''' Heading caption for the duplicate-check section of the inlay. It is in the Workflow_Program
    ''' category, yet its setter stores Nothing without a check, unlike the guarded captions that
    ''' share that category.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Voreinstellung - Doppel-Kontrolle - Headline' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline
        End Get
        Set(value As Text)
            ' No null check here, so the heading can be cleared by assigning Nothing, and the next
            ' read returns Nothing.
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the option that makes the duplicate check case-sensitive. Its behaviour matches
    ''' the heading: Workflow_Program category and an unconditional setter.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Voreinstellung - Doppel-Kontrolle - Groß- Kleinschreibung beachten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property lbl_Workflow_Program_DefaultMainInlay_DoubleControlCaseSensitive As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlCaseSensitive
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlCaseSensitive = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for the address-combination criterion of the duplicate check. From this entry on,
    ''' the duplicate-check captions are grouped under DefaultArticleInlay in a property grid.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Voreinstellung - Doppel-Kontrolle - Adress-Kombination' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControl_AddressCombi As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControl_AddressCombi
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControl_AddressCombi = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the customer number. Each number caption that follows has its
    ''' own property and backing field, so changing one kind's caption leaves the others untouched.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Kunden-Voreinstellung - Doppel-Kontrolle - Kunden-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_CustomerNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_CustomerNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_CustomerNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the debitor number, paired with the customer-number caption
    ''' above. Both accept Nothing and store it as given.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Kunden-Voreinstellung - Doppel-Kontrolle - Debitor-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_DebitorNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_DebitorNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_DebitorNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the distributor number. The getter adds no fallback, so if
    ''' Nothing was assigned, a reader gets Nothing rather than a default text.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Lieferant-Voreinstellung - Doppel-Kontrolle - Lieferant-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_DistributorNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_DistributorNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_DistributorNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the creditor number, the counterpart of the distributor number.
    ''' It shares the same unconditional setter and category.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Lieferant-Voreinstellung - Doppel-Kontrolle - Kreditor-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_CreditorNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_CreditorNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_CreditorNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the agent number. Overridable lets a derived class answer with
    ''' its own Text without changing how the base class stores this one.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Vertreter-Voreinstellung - Doppel-Kontrolle - Vertreter-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_AgentNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_AgentNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_AgentNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the association number. Its Description files it under customer
    ''' defaults, but storage and reading are the same as for every other number caption here.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Kunden-Voreinstellung - Doppel-Kontrolle - Verband-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_AssociationNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_AssociationNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_AssociationNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the producer number. Content serialization applies here too, so
    ''' designer code writes into the existing Text object.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Hersteller-Voreinstellung - Doppel-Kontrolle - Hersteller-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_ProducerNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_ProducerNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_ProducerNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the employee number. Assigning a Text stores that exact
    ''' reference, so the same Text object may be shared with other holders the caller passes it to.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Mitarbeiter-Voreinstellung - Doppel-Kontrolle - Mitarbeiter-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_UserNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_UserNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_UserNumber = value

        End Set
    End Property


    ''' <summary>
    ''' Duplicate-check caption for the object number, the last entry of the duplicate-check
    ''' section. Like the rest of that section, it stores Nothing as given.
    ''' </summary>
    <Category("DefaultArticleInlay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Objekt-Voreinstellung - Doppel-Kontrolle - Objekt-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_ObjectNumber As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_ObjectNumber
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_DefaultMainInlay_DoubleControlHeadline_ObjectNumber = value

        End Set
    End Property


#End Region

#Region "Voreinstellung Inlay-Berechtigungen (RIGHTS)"

    ''' <summary>
    ''' Caption for the customer's default-country text field, the first of five txt_ entries. These
    ''' return to the Workflow_Program category and to the Nothing-ignoring setter.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Land' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        txt_Workflow_Program_DefaultMainInlay_CustomerState As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_CustomerState
        End Get
        Set(value As Text)
            ' Guard as in the label captions: assigning Nothing leaves the stored Text in place,
            ' so a partially filled language set cannot clear this caption.
            If Not value Is Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_CustomerState = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Text-field caption for the customer's default language. Because of the guard, once a Text is
    ''' stored, only another non-Nothing Text can change it through this property.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Sprache' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        txt_Workflow_Program_DefaultMainInlay_CustomerLanguage As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_CustomerLanguage
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_CustomerLanguage = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Text-field caption for the customer's default master-record type. Readers receive the stored
    ''' reference itself, so changes made to it through one reader are seen by all.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Stammsatz-Type (Kunden-Art)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        txt_Workflow_Program_DefaultMainInlay_CustomerMainType As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_CustomerMainType
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_CustomerMainType = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Text-field caption for the customer's default payment method. It has the same null-guarded
    ''' setter and Overridable getter as the other customer text-field captions.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Zahlungs-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        txt_Workflow_Program_DefaultMainInlay_CustomerPaymentPractice As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_CustomerPaymentPractice
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_CustomerPaymentPractice = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Text-field caption for the customer's default delivery method, the last property in this
    ''' part of the class. Assigning Nothing is ignored, as in the four customer entries before it.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Liefer-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public _
    Overridable Property _
        txt_Workflow_Program_DefaultMainInlay_CustomerDeliveryCondition As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_CustomerDeliveryCondition
        End Get
        Set(value As Text)
            If Not value Is Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_CustomerDeliveryCondition = value
            End If
        End Set
    End Property


#End Region

#End Region

End Class
