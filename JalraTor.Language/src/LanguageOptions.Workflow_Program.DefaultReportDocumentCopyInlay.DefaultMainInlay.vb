Option Explicit On
Option Strict On
Option Infer Off


Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Workflow_Program"

#Region "DefaultReportDocumentCopyInlay"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kopie Mahnung - 2. Mahnung - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kopie Mahnung - 2. Mahnung - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Dunning2Copy_Headline As Text
    Get
      ' The accessors are Overridable, so a derived language class can replace them. Text must be
      ' a reference type, because the other setters compare it with IsNot Nothing. The getter
      ' therefore hands out the stored object itself, not a fresh copy.
      Return _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Dunning2Copy_Headline
    End Get
    Set(value As Text)
      ' The value is stored exactly as given, Nothing included, so code reading this headline
      ' caption must be ready for Nothing. The Customer, Distributor, Producer and Agent captions
      ' further down ignore Nothing instead.
      _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Dunning2Copy_Headline = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kopie Mahnung - 3. Mahnung - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kopie Mahnung - 3. Mahnung - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Dunning3Copy_Headline As Text
    Get
      ' The 3rd-dunning headline follows the same rule as the 2nd: any value, Nothing included,
      ' replaces the stored caption.
      Return _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Dunning3Copy_Headline
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Dunning3Copy_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie erstellen' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie erstellen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Copy As Text
    Get
      Return _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Copy
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_Copy = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie-Vorlage' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie-Vorlage' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyTemplate As Text
    Get
      Return _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyTemplate
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyTemplate = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent As Text
    Get
      Return _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Mail-Vorlage' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Mail-Vorlage' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgentMailTemplate As Text
    Get
      Return _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgentMailTemplate
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgentMailTemplate = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie-Vorlage' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie-Vorlage' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_DefaultReportDocumentCopyInlay_CopyTemplate As Text
    Get
      ' This txt_ caption is a separate property from
      ' lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyTemplate. Both are edited on their
      ' own, and changing one leaves the other untouched.
      Return _txt_Workflow_Program_DefaultReportDocumentCopyInlay_CopyTemplate
    End Get
    Set(value As Text)
      _txt_Workflow_Program_DefaultReportDocumentCopyInlay_CopyTemplate = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie-Vorlage' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie-Vorlage' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgentMailTemplate As Text
    Get
      ' This is stored independently of
      ' lbl_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgentMailTemplate. Setting one
      ' caption never updates the other.
      Return _txt_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgentMailTemplate
    End Get
    Set(value As Text)
      _txt_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgentMailTemplate = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Keine' ein.
  ''' </summary>
  <System.ComponentModel.Category("MailTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Keine' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_None As Text
    Get
      ' This caption and the next three radio-button captions are filed under the MailTemplate
      ' category. The property grid therefore shows them in their own group, apart from the
      ' Workflow_Program captions around them, even though their names share the same prefix.
      Return _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_None
    End Get
    Set(value As Text)
      ' Like the other captions in this region, it is assigned without a Nothing check, so a
      ' Nothing here becomes the caption the getter returns.
      _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_None = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Nach Druckdatum' ein.
  ''' </summary>
  <System.ComponentModel.Category("MailTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Nach Druckdatum' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_Print As Text
    Get
      Return _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_Print
    End Get
    Set(value As Text)
      _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_Print = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Nach Neuanlage' ein.
  ''' </summary>
  <System.ComponentModel.Category("MailTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Nach Neuanlage' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_New As Text
    Get
      Return _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_New
    End Get
    Set(value As Text)
      _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_New = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Nach Neuanlage oder Änderung' ein.
  ''' </summary>
  <System.ComponentModel.Category("MailTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Voreinstellung - Beleg-Kopie - Kopie per Mail an den hinterlegten Vertreter - Nach Neuanlage oder Änderung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_NewOrEdit As Text
    Get
      Return _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_NewOrEdit
    End Get
    Set(value As Text)
      ' Each of the four radio-button captions has its own backing field. Nothing here ties them
      ' together or keeps them distinct from one another.
      _rad_Workflow_Program_DefaultReportDocumentCopyInlay_CopyToAgent_NewOrEdit = value
    End Set
  End Property

#End Region


#Region "DefaultMainInlay_Customer"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Adress-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Adress-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerAddressCharacter As Text
    Get
      ' With Content serialization visibility, the designer writes out the members of the Text
      ' object this getter returns rather than the reference itself. If the getter returns
      ' Nothing, there is nothing to write for this caption.
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerAddressCharacter
    End Get
    Set(value As Text)
      ' A Nothing value is dropped instead of stored, so the earlier caption stays in place. Once
      ' this property holds a Text, the setter cannot clear it and the getter keeps returning the
      ' last non-Nothing value.
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerAddressCharacter = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Land' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Land' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerState As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerState
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerState = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Sprache' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Sprache' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerLanguage As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerLanguage
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerLanguage = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Kunden-Type' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Kunden-Type' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerMainType As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerMainType
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerMainType = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - automatisches Anlegen von Adresse' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - automatisches Anlegen von Adresse' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerAutomaticAddress As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerAutomaticAddress
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerAutomaticAddress = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Matchcode bestehend aus' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Matchcode bestehend aus' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerAutomaticMatchCode As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerAutomaticMatchCode
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerAutomaticMatchCode = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Zahlungs-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Zahlungs-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerPaymentPractice As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerPaymentPractice
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerPaymentPractice = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Liefer-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Liefer-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerDeliveryCondition As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerDeliveryCondition
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerDeliveryCondition = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Versand-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Versand-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerDispatch As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerDispatch
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerDispatch = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Währung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Währung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerCurrency As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerCurrency
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerCurrency = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Mahnen' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Mahnen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerDunningLetter As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerDunningLetter
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        ' The dunning caption exists only for customers. The Distributor region has no
        ' counterpart, so a matching caption for suppliers cannot be set through this class.
        _lbl_Workflow_Program_DefaultMainInlay_CustomerDunningLetter = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard MwSt. berechnen' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard MwSt. berechnen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_CustomerSalesTaxCalculate As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_CustomerSalesTaxCalculate
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_CustomerSalesTaxCalculate = value
      End If
    End Set
  End Property

#End Region


#Region "DefaultMainInlay_Distributor"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Adress-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Adress-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorAddressCharacter As Text
    Get
      ' The Distributor captions mirror the customer set, and each one ignores Nothing in the same
      ' way. Every property writes its own field, so a supplier caption never changes the customer
      ' caption with the same suffix.
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorAddressCharacter
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorAddressCharacter = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Land' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Land' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorState As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorState
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorState = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Sprache' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Sprache' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorLanguage As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorLanguage
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorLanguage = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Lieferant-Type' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Lieferant-Type' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorMainType As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorMainType
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorMainType = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - automatisches Anlegen von Adresse' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - automatisches Anlegen von Adresse' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorAutomaticAddress As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorAutomaticAddress
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorAutomaticAddress = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Matchcode bestehend aus' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Matchcode bestehend aus' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorAutomaticMatchCode As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorAutomaticMatchCode
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorAutomaticMatchCode = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Zahlungs-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Zahlungs-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorPaymentPractice As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorPaymentPractice
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorPaymentPractice = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Liefer-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Liefer-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorDeliveryCondition As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorDeliveryCondition
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorDeliveryCondition = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Versand-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Versand-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorDispatch As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorDispatch
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorDispatch = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Währung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Währung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorCurrency As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorCurrency
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorCurrency = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard MwSt. berechnen' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard MwSt. berechnen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_DistributorSalesTaxCalculate As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_DistributorSalesTaxCalculate
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_DistributorSalesTaxCalculate = value
      End If
    End Set
  End Property

#End Region


#Region "DefaultMainInlay_Producer"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Adress-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Adress-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ProducerAddressCharacter As Text
    Get
      ' Producer captions stop at the matchcode. There are no payment, delivery, dispatch,
      ' currency or tax captions for producers here.
      Return _lbl_Workflow_Program_DefaultMainInlay_ProducerAddressCharacter
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_ProducerAddressCharacter = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Land' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Land' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ProducerState As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_ProducerState
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_ProducerState = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Sprache' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Sprache' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ProducerLanguage As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_ProducerLanguage
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_ProducerLanguage = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Hersteller-Type' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Hersteller-Type' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ProducerMainType As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_ProducerMainType
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_ProducerMainType = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - automatisches Anlegen von Adresse' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - automatisches Anlegen von Adresse' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ProducerAutomaticAddress As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_ProducerAutomaticAddress
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_ProducerAutomaticAddress = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Matchcode bestehend aus' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Matchcode bestehend aus' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ProducerAutomaticMatchCode As Text
    Get
      Return _lbl_Workflow_Program_DefaultMainInlay_ProducerAutomaticMatchCode
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_ProducerAutomaticMatchCode = value
      End If
    End Set
  End Property

#End Region


#Region "DefaultMainInlay_Agent"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - Standard Adress-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - Standard Adress-Art' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_AgentAddressCharacter As Text
    Get
      ' The Agent region holds only the address-kind caption, guarded against Nothing like the
      ' other default captions.
      Return _lbl_Workflow_Program_DefaultMainInlay_AgentAddressCharacter
    End Get
    Set(value As Text)
      If value IsNot Nothing Then
        _lbl_Workflow_Program_DefaultMainInlay_AgentAddressCharacter = value
      End If
    End Set
  End Property

#End Region

#End Region


End Class
