Imports System.ComponentModel


Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Constants - Workflow"
#Region "Constants - Workflow - User"
#Region "Constants - Workflow - User - Telephony"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Mitarbeiter ist Telefonie-Admin' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Mitarbeiter ist Telefonie-Admin' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_User_Telephony_Admin As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Gruppe Outbound TAPI' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Gruppe Outbound TAPI' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_User_Telephony_GroupOutbound As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Popup-Art' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Popup-Art' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_User_Telephony_PhonePopup As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - VoIP-Konto Intern Standard' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - VoIP-Konto Intern Standard' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_User_Telephony_VoIPAccount As Text
#End Region
#End Region
#Region "Constants - Workflow - User - Design"
#Region "Constants - Workflow - User - Design - Scale Font"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Beschriftungsfelder' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Beschriftungsfelder' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_Label As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldess für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Textboxen' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldess für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Textboxen' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_Textbox As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Buttons für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Button' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Buttons für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Button' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_Button As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des ListViews für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Listfeld' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des ListViews für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Listfeld' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_ListView As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des TreeViews für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Baumanzeige' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des TreeViews für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Baumanzeige' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_TreeView As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des checkboxs für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Checkboxen' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des checkboxs für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Checkboxen' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_Checkbox As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des RadioButtons für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Radiobuttonen' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des RadioButtons für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Radiobuttonen' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_RadioButton As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Menus für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Menü' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Menus für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Menü' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_ScaleFont_Menu As Text
#End Region
#End Region
#Region "Constants - Workflow - User - Default Values"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Mitarbeiter-Matchcode' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Mitarbeiter-Matchcode' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_MatchCode As Text
    Get
      ' Yields Nothing until a non-Nothing Text has been assigned, because the field declaration
      ' below has no initial value. Callers reading this caption have to handle that case.
      Return Me._txt_Workflow_User_MatchCode
    End Get
    Set(value As Text)
      ' Assigning Nothing is ignored without an error and the earlier Text stays in place, so once
      ' set, this caption cannot be reset to Nothing through the property. The auto-properties for
      ' telephony labels, font scaling and document position icons accept Nothing, so the two
      ' groups behave differently on empty input.
      If (Not value Is Nothing) Then
        ' The field keeps the same object the caller passed. With Content serialization the
        ' designer writes the members of this instance, so later changes made to that object show
        ' up in the caption.
        Me._txt_Workflow_User_MatchCode = value
      End If
    End Set
  End Property
  ''' <summary>
  ''' This field is Private, so a derived class that overrides the Overridable property cannot reach
  ''' it. Such an override needs its own storage and its own Nothing check, or the guard is lost.
  ''' </summary>
  Private _txt_Workflow_User_MatchCode As Text
#Region "Constants - Workflow - User - Default Values - Workflow Creator"
#Region "Constants - Workflow - User - Default Values - Workflow Creator - phone"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-Art für Telefonat (Inbound)' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-Art für Telefonat (Inbound)' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_PhoneInbound_EventType As Text
    Get
      ' As with the match code, this returns Nothing until a Text has been stored.
      Return Me._txt_Workflow_User_PhoneInbound_EventType
    End Get
    Set(value As Text)
      ' Nothing leaves the stored inbound event type caption unchanged.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_PhoneInbound_EventType = value
      End If
    End Set
  End Property
  ''' <summary>
  ''' The inbound type, title and text captions each have their own field. Replacing one never
  ''' affects the other two or their outbound counterparts.
  ''' </summary>
  Private _txt_Workflow_User_PhoneInbound_EventType As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventTitle für Telefonat (Inbound)' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventTitle für Telefonat (Inbound)' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_PhoneInbound_EventTitle As Text
    Get
      ' Returns Nothing until a title caption has been assigned.
      Return Me._txt_Workflow_User_PhoneInbound_EventTitle
    End Get
    Set(value As Text)
      ' A Nothing assignment is dropped, so the previous title caption remains.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_PhoneInbound_EventTitle = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_PhoneInbound_EventTitle As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventText für Telefonat (Inbound)' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventText für Telefonat (Inbound)' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_PhoneInbound_EventText As Text
    Get
      Return Me._txt_Workflow_User_PhoneInbound_EventText
    End Get
    Set(value As Text)
      ' The same Nothing rule applies to the inbound event text caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_PhoneInbound_EventText = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_PhoneInbound_EventText As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-Art für Telefonat (Outbound)' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-Art für Telefonat (Outbound)' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_PhoneOutbound_EventType As Text
    Get
      Return Me._txt_Workflow_User_PhoneOutbound_EventType
    End Get
    Set(value As Text)
      ' The outbound triple mirrors the inbound one. A new inbound caption usually needs the
      ' matching outbound property, because nothing here ties them together.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_PhoneOutbound_EventType = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_PhoneOutbound_EventType As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventTitle für Telefonat (Outbound)' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventTitle für Telefonat (Outbound)' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_PhoneOutbound_EventTitle As Text
    Get
      Return Me._txt_Workflow_User_PhoneOutbound_EventTitle
    End Get
    Set(value As Text)
      ' Nothing keeps the current outbound title caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_PhoneOutbound_EventTitle = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_PhoneOutbound_EventTitle As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventText für Telefonat (Outbound)' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des EventTextfeldes für 'Workflow-User - Standard Ereignis-EventText für Telefonat (Outbound)' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_PhoneOutbound_EventText As Text
    Get
      Return Me._txt_Workflow_User_PhoneOutbound_EventText
    End Get
    Set(value As Text)
      ' Nothing keeps the current outbound text caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_PhoneOutbound_EventText = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_PhoneOutbound_EventText As Text
#End Region

#Region "Constants - Workflow - User - Default Values - Workflow Creator - fax"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard Ereignis-Art für Telefax' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard Ereignis-Art für Telefax' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Fax_EventType As Text
    Get
      Return Me._txt_Workflow_User_Fax_EventType
    End Get
    Set(value As Text)
      ' A Nothing assignment keeps the current fax event type caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Fax_EventType = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Fax_EventType As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Telefax in Bezug zu Adress-Daten' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Telefax in Bezug zu Adress-Daten' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Fax_TemplateAddress As Text
    Get
      Return Me._txt_Workflow_User_Fax_TemplateAddress
    End Get
    Set(value As Text)
      ' The address template and the contact person template for fax are separate Text objects.
      ' Setting one to Nothing changes neither of them.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Fax_TemplateAddress = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Fax_TemplateAddress As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Telefax in Bezug zu Ansprechpartner-Daten' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Telefax in Bezug zu Ansprechpartner-Daten' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Fax_TemplateContactPerson As Text
    Get
      Return Me._txt_Workflow_User_Fax_TemplateContactPerson
    End Get
    Set(value As Text)
      ' Nothing is ignored here as well.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Fax_TemplateContactPerson = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Fax_TemplateContactPerson As Text
#End Region

#Region "Constants - Workflow - User - Default Values - Workflow Creator - email"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard Ereignis-Art für E-Mail' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard Ereignis-Art für E-Mail' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_EMail_EventType As Text
    Get
      Return Me._txt_Workflow_User_EMail_EventType
    End Get
    Set(value As Text)
      ' The e-mail group has only an event type caption and no template captions, unlike fax and
      ' letter.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_EMail_EventType = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_EMail_EventType As Text
#End Region

#Region "Constants - Workflow - User - Default Values - Workflow Creator - letter"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard Ereignis-Art für Brief' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard Ereignis-Art für Brief' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Letter_EventType As Text
    Get
      Return Me._txt_Workflow_User_Letter_EventType
    End Get
    Set(value As Text)
      ' A Nothing assignment keeps the current letter event type caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Letter_EventType = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Letter_EventType As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Brief in Bezug zu Adress-Daten' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Brief in Bezug zu Adress-Daten' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Letter_TemplateAddress As Text
    Get
      Return Me._txt_Workflow_User_Letter_TemplateAddress
    End Get
    Set(value As Text)
      ' Nothing keeps the current address template caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Letter_TemplateAddress = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Letter_TemplateAddress As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Brief in Bezug zu Ansprechpartner-Daten' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Brief in Bezug zu Ansprechpartner-Daten' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Letter_TemplateContactPerson As Text
    Get
      Return Me._txt_Workflow_User_Letter_TemplateContactPerson
    End Get
    Set(value As Text)
      ' Nothing keeps the current contact person template caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Letter_TemplateContactPerson = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Letter_TemplateContactPerson As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Besuchsbericht (Ereignis)' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard-Vorlage für Besuchsbericht (Ereignis)' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Letter_TemplateEvent As Text
    Get
      Return Me._txt_Workflow_User_Letter_TemplateEvent
    End Get
    Set(value As Text)
      ' The same guard applies to the event template caption in the letter group.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Letter_TemplateEvent = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Letter_TemplateEvent As Text
#End Region
#End Region

#Region "Constants - Workflow - User - Agent"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Eingaben des Mitarbeiters werden dem angegebenen Vertreter zugeordnet' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Eingaben des Mitarbeiters werden dem angegebenen Vertreter zugeordnet' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Agent As Text
    Get
      Return Me._txt_Workflow_User_Agent
    End Get
    Set(value As Text)
      ' Dropping Nothing here means the caption for the substitute agent field stays as it was.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_Agent = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_Agent As Text
#End Region
#End Region
#Region "Constants - Workflow - User - Event Template"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Ereignis-Vorlage' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Ereignis-Vorlage' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_EventTemplate As Text
    Get
      Return Me._txt_Workflow_User_EventTemplate
    End Get
    Set(value As Text)
      ' Nothing keeps the current event template caption.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_EventTemplate = value
      End If
    End Set
  End Property
  Private _txt_Workflow_User_EventTemplate As Text
#End Region

#Region "Constants - Workflow - User - Phone"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard C.T.I.-Gruppe für Outbound-Telefonie' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-User - Standard C.T.I.-Gruppe für Outbound-Telefonie' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_CtiGroupOutbound As Text
    Get
      Return Me._txt_Workflow_User_CtiGroupOutbound
    End Get
    Set(value As Text)
      ' This caption is separate from lbl_Workflow_User_Telephony_GroupOutbound, and each one has
      ' its own storage. Changing one does not change the other.
      If (Not value Is Nothing) Then
        Me._txt_Workflow_User_CtiGroupOutbound = value
      End If
    End Set
  End Property
  ''' <summary>
  ''' The txt_Workflow_User_Telephony_VoIPAccount property after this field has the same description
  ''' as lbl_Workflow_User_Telephony_VoIPAccount, but the two are distinct properties. As an
  ''' auto-property, it also accepts Nothing.
  ''' </summary>
  Private _txt_Workflow_User_CtiGroupOutbound As Text
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Benutzer - Telefonie - VoIP-Konto Intern Standard' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Benutzer - Telefonie - VoIP-Konto Intern Standard' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_User_Telephony_VoIPAccount As Text
#End Region

#Region "Constants - Workflow - User - Selection for Textboxes"
#Region "Constants - Workflow - User - Selection for Text in Textboxes"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - alles markieren' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - alles markieren' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterTextSelectAll_1Normal As String
    Get
      ' These radio button captions are String, not Text. They carry no
      ' DesignerSerializationVisibility attribute, so the designer treats them as plain values and
      ' does not write out the members of an object.
      Return Me.RadioButton_WorkflowUserSelectionCharacterTextSelectAll_1Normal_Private
    End Get
    Set(value As String)
      ' Unlike the Text captions above, there is no Nothing check here. Nothing or an empty string
      ' replaces the caption exactly as given.
      Me.RadioButton_WorkflowUserSelectionCharacterTextSelectAll_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - alles markieren' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - alles markieren' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterTextSelectAll_3ToolTipNormal As String
    Get
      ' This holds the tooltip for the option whose caption is the _1Normal property above. The
      ' two are stored separately, so changing one leaves the other as it was.
      Return Me.RadioButton_WorkflowUserSelectionCharacterTextSelectAll_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The value is stored unchecked, so Nothing is accepted.
      Me.RadioButton_WorkflowUserSelectionCharacterTextSelectAll_3ToolTipNormal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Anfang' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Anfang' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterTextSetCursorBegin_1Normal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorBegin_1Normal_Private
    End Get
    Set(value As String)
      ' There is no guard here, so the value, Nothing included, is stored as passed.
      Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorBegin_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Anfang' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Anfang' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterTextSetCursorBegin_3ToolTipNormal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorBegin_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, Nothing included.
      Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorBegin_3ToolTipNormal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Ende' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Ende' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterTextSetCursorEnd_1Normal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorEnd_1Normal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, Nothing included.
      Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorEnd_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Ende' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Textfelder - Setze Cursor am Ende' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterTextSetCursorEnd_3ToolTipNormal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorEnd_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, Nothing included.
      Me.RadioButton_WorkflowUserSelectionCharacterTextSetCursorEnd_3ToolTipNormal_Private = value
    End Set
  End Property

#End Region
#Region "Constants - Workflow - User - Selection for Numbers in Textboxes"
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - alles markieren' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - alles markieren' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterNumberSelectAll_1Normal As String
    Get
      ' The number field group repeats the three text field options with separate storage. A
      ' caption set for text fields does not carry over to number fields.
      Return Me.RadioButton_WorkflowUserSelectionCharacterNumberSelectAll_1Normal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, with no Nothing check.
      Me.RadioButton_WorkflowUserSelectionCharacterNumberSelectAll_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - alles markieren' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - alles markieren' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterNumberSelectAll_3ToolTipNormal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterNumberSelectAll_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, with no Nothing check.
      Me.RadioButton_WorkflowUserSelectionCharacterNumberSelectAll_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Anfang' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Anfang' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterNumberSetCursorBegin_1Normal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorBegin_1Normal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, with no Nothing check.
      Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorBegin_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Anfang' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Anfang' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterNumberSetCursorBegin_3ToolTipNormal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorBegin_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, with no Nothing check.
      Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorBegin_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Ende' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Ende' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterNumberSetCursorEnd_1Normal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorEnd_1Normal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, with no Nothing check.
      Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorEnd_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' <para>Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Ende' an.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion für Zahlenfelder - Setze Cursor am Ende' an.")>
  Public Overridable Property RadioButton_WorkflowUserSelectionCharacterNumberSetCursorEnd_3ToolTipNormal As String
    Get
      Return Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorEnd_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The value is stored as passed, with no Nothing check.
      Me.RadioButton_WorkflowUserSelectionCharacterNumberSetCursorEnd_3ToolTipNormal_Private = value
    End Set
  End Property
#End Region
#End Region


#Region "Constants - Workflow - User - Document Position"
#Region "Constants - Workflow - User - Document Position - "
  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - keine Anzeige' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - keine Anzeige' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_User_DocumentPositionIcon_None As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - Anzeige 16x16 Pixel' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - Anzeige 16x16 Pixel' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_User_DocumentPositionIcon_16 As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - Anzeige 24x24 Pixel' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - Anzeige 24x24 Pixel' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_User_DocumentPositionIcon_24 As Text

  ''' <summary>
  ''' <para>Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - Anzeige 32x32 Pixel' ein.</para>
  ''' </summary>
  <Category("Workflow_User")>
  <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - Anzeige 32x32 Pixel' ein.")>
  <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_User_DocumentPositionIcon_32 As Text
#End Region
#End Region
#End Region

End Class
