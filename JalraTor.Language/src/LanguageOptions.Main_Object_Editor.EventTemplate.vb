''' <summary>
''' Klasse zur Darstellung der möglichen Beschriftungen
''' </summary>
Partial Public Class LanguageOptions
  Implements iLanguage_KanBan



#Region "Main - Object - Editor (Objekt auswählen)"
  ''' <summary>
  ''' Every caption in this class follows one pattern: a Private backing field and an Overridable
  ''' property with a plain get and set. A derived language class can override a single caption.
  ''' Because the field is Private, an override can reach the stored value only through MyBase.
  ''' </summary>
  Private _lbl_Main_Object_Editor_Headline As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Object_Editor_Headline() As Text
    Get
      ' Content serialization visibility makes designer output set the members of the object this
      ' getter returns, instead of assigning a new instance to the property.
      Return _lbl_Main_Object_Editor_Headline
    End Get
    Set(ByVal value As Text)
      ' The setter accepts any value, Nothing included, without validation. The next read returns
      ' exactly this value.
      _lbl_Main_Object_Editor_Headline = value
    End Set
  End Property


  ''' <summary>
  ''' The register headline is separate from the screen headline above it. Both carry the
  ''' Main_Object_Editor category, so the grid lists them together.
  ''' </summary>
  Private _lbl_Main_Object_Editor_Headline_Register As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Object_Editor_Headline_Register() As Text
    Get
      Return _lbl_Main_Object_Editor_Headline_Register
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Object_Editor_Headline_Register = value
    End Set
  End Property


  ''' <summary>
  ''' Each deputy appears in three entries: a label, a list-view column and a text field. A further
  ''' deputy would need all three, under the same category.
  ''' </summary>
  Private _lbl_Main_Object_Editor_Agent1 As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Vertreter 1' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Vertreter 1' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Object_Editor_Agent1() As Text
    Get
      Return _lbl_Main_Object_Editor_Agent1
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Object_Editor_Agent1 = value
    End Set
  End Property


  Private _lbl_Main_Object_Editor_Agent2 As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Vertreter 2' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Vertreter 2' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Object_Editor_Agent2() As Text
    Get
      Return _lbl_Main_Object_Editor_Agent2
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Object_Editor_Agent2 = value
    End Set
  End Property


  ''' <summary>
  ''' A single period label covers both the "from" and "to" inputs, which have their own text field
  ''' and column entries below.
  ''' </summary>
  Private _lbl_Main_Object_Editor_Period As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Object_Editor_Period() As Text
    Get
      Return _lbl_Main_Object_Editor_Period
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Object_Editor_Period = value
    End Set
  End Property


  ''' <summary>
  ''' The information entry has a label, a list column and a text field. Each of them keeps its
  ''' summary and Description text in sync by hand.
  ''' </summary>
  Private _lbl_Main_Object_Editor_Info As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Information' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt - Bearbeiter - Information' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Object_Editor_Info() As Text
    Get
      Return _lbl_Main_Object_Editor_Info
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Object_Editor_Info = value
    End Set
  End Property


  ''' <summary>
  ''' Buttons are typed TextType, while labels and text fields are typed Text. Callers must assign
  ''' the type that matches the control kind.
  ''' </summary>
  Private _btn_Main_Object_Editor As TextType
  ''' <summary>
  ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Objekt - Bearbeiter' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Objekt - Bearbeiter' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Main_Object_Editor() As TextType
    Get
      Return _btn_Main_Object_Editor
    End Get
    Set(ByVal value As TextType)
      _btn_Main_Object_Editor = value
    End Set
  End Property


  ''' <summary>
  ''' Column headers are plain String in every region of this class. Labels, text fields and menus
  ''' use Text. The Description and the summary hold the same wording, so a change to one has to be
  ''' copied to the other.
  ''' </summary>
  Private _lsv_clm_Main_Object_Editor_Agent1 As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Vertreter 1' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Vertreter 1' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Object_Editor_Agent1() As String
    Get
      Return _lsv_clm_Main_Object_Editor_Agent1
    End Get
    Set(ByVal value As String)
      _lsv_clm_Main_Object_Editor_Agent1 = value
    End Set
  End Property


  Private _lsv_clm_Main_Object_Editor_Agent2 As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Vertreter 2' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Vertreter 2' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Object_Editor_Agent2() As String
    Get
      Return _lsv_clm_Main_Object_Editor_Agent2
    End Get
    Set(ByVal value As String)
      _lsv_clm_Main_Object_Editor_Agent2 = value
    End Set
  End Property


  ''' <summary>
  ''' DateFrom and DateTo are paired as columns here and again as text fields below. Keep the two
  ''' pairs in step when renaming either one.
  ''' </summary>
  Private _lsv_clm_Main_Object_Editor_Period_DateFrom As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum von' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum von' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Object_Editor_Period_DateFrom() As String
    Get
      Return _lsv_clm_Main_Object_Editor_Period_DateFrom
    End Get
    Set(ByVal value As String)
      _lsv_clm_Main_Object_Editor_Period_DateFrom = value
    End Set
  End Property


  Private _lsv_clm_Main_Object_Editor_Period_DateTo As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum bis' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum bis' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Object_Editor_Period_DateTo() As String
    Get
      Return _lsv_clm_Main_Object_Editor_Period_DateTo
    End Get
    Set(ByVal value As String)
      _lsv_clm_Main_Object_Editor_Period_DateTo = value
    End Set
  End Property


  Private _lsv_clm_Main_Object_Editor_Info As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Information' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt - Bearbeiter - Information' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Object_Editor_Info() As String
    Get
      Return _lsv_clm_Main_Object_Editor_Info
    End Get
    Set(ByVal value As String)
      _lsv_clm_Main_Object_Editor_Info = value
    End Set
  End Property


  Private _txt_Main_Object_Editor_Agent1 As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Vertreter 1' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Vertreter 1' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Object_Editor_Agent1() As Text
    Get
      Return _txt_Main_Object_Editor_Agent1
    End Get
    Set(ByVal value As Text)
      _txt_Main_Object_Editor_Agent1 = value
    End Set
  End Property


  Private _txt_Main_Object_Editor_Agent2 As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Vertreter 2' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Vertreter 2' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Object_Editor_Agent2() As Text
    Get
      Return _txt_Main_Object_Editor_Agent2
    End Get
    Set(ByVal value As Text)
      _txt_Main_Object_Editor_Agent2 = value
    End Set
  End Property


  Private _txt_Main_Object_Editor_Period_DateFrom As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum von' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum von' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Object_Editor_Period_DateFrom() As Text
    Get
      Return _txt_Main_Object_Editor_Period_DateFrom
    End Get
    Set(ByVal value As Text)
      _txt_Main_Object_Editor_Period_DateFrom = value
    End Set
  End Property


  Private _txt_Main_Object_Editor_Period_DateTo As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum bis' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Bearbeitungszeitraum bis' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Object_Editor_Period_DateTo() As Text
    Get
      Return _txt_Main_Object_Editor_Period_DateTo
    End Get
    Set(ByVal value As Text)
      _txt_Main_Object_Editor_Period_DateTo = value
    End Set
  End Property


  Private _txt_Main_Object_Editor_Info As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Information' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt - Bearbeiter - Information' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Object_Editor_Info() As Text
    Get
      Return _txt_Main_Object_Editor_Info
    End Get
    Set(ByVal value As Text)
      _txt_Main_Object_Editor_Info = value
    End Set
  End Property


  ''' <summary>
  ''' Attribute arguments must be constant expressions. vbCrLf is a constant, so the Description can
  ''' be joined with it and the property grid help shows two lines. Environment.NewLine is not a
  ''' constant and would not compile in an attribute argument.
  ''' </summary>
  Private _msg_Main_Object_Editor_Delete As String
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Objekt - Bearbeiter - Löschen' ein.
  ''' <br>Platzhalter #return# - für Umbruch</br>
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Objekt - Bearbeiter - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Object_Editor_Delete() As String
    Get
      Return _msg_Main_Object_Editor_Delete
    End Get
    Set(ByVal value As String)
      _msg_Main_Object_Editor_Delete = value
    End Set
  End Property


  ''' <summary>
  ''' The summary defines three tokens for this message: #return# for a line break, #Zeit# for the
  ''' deletion date and time, and #Benutzer# for the user who deleted the record. A template such as
  ''' "Deleted on #Zeit##return#by #Benutzer#" is stored exactly as written, with its tokens still
  ''' in it.
  ''' </summary>
  Private _msg_Main_Object_Editor_Killed As String
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Objekt - Bearbeiter - Bereits Gelöscht' ein.
  ''' <br>Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.</br>
  ''' </summary>
  <System.ComponentModel.Category("Main_Object_Editor")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Objekt - Bearbeiter - Bereits Gelöscht' ein." & vbCrLf &
                                     "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Object_Editor_Killed() As String
    Get
      Return _msg_Main_Object_Editor_Killed
    End Get
    Set(ByVal value As String)
      ' The template is stored exactly as given. No token is checked or replaced here, so a
      ' missing or misspelt #Zeit# or #Benutzer# is kept without any error.
      _msg_Main_Object_Editor_Killed = value
    End Set
  End Property


#End Region


#Region "Main - Producer - AdditionalInfoInternet (Hersteller Internetdaten)"
  ''' <summary>
  ''' The property grid groups entries by the exact Category string, not by the region title. A new
  ''' entry in this region needs "Main_Producer_AdditionalInfoInternet" spelt identically, or it
  ''' shows up as a separate group.
  ''' </summary>
  Private _btn_Main_Producer_AdditionalInfoInternet As TextType
  ''' <summary>
  ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Hersteller - Internetzusatz' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Producer_AdditionalInfoInternet")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Hersteller - Internetzusatz' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Main_Producer_AdditionalInfoInternet() As TextType
    Get
      Return _btn_Main_Producer_AdditionalInfoInternet
    End Get
    Set(ByVal value As TextType)
      _btn_Main_Producer_AdditionalInfoInternet = value
    End Set
  End Property


  Private _lbl_Main_Producer_AdditionalInfoInternet_Headline As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Hersteller - Internet-Zusatzinformation - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Producer_AdditionalInfoInternet")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Hersteller - Internet-Zusatzinformation - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Producer_AdditionalInfoInternet_Headline() As Text
    Get
      Return _lbl_Main_Producer_AdditionalInfoInternet_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Producer_AdditionalInfoInternet_Headline = value
    End Set
  End Property


  ''' <summary>
  ''' The short and long shop descriptions each have a label and a text field. Both pairs use the
  ''' Main_Producer_AdditionalInfoInternet category.
  ''' </summary>
  Private _lbl_Main_Producer_AdditionalInfoInternet_DescriptionShort As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Hersteller - Internet-Zusatzinformation - Kurzbeschreibung des Herstellers für den Shop' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Producer_AdditionalInfoInternet")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Hersteller - Internet-Zusatzinformation - Kurzbeschreibung des Herstellers für den Shop' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Producer_AdditionalInfoInternet_DescriptionShort() As Text
    Get
      Return _lbl_Main_Producer_AdditionalInfoInternet_DescriptionShort
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Producer_AdditionalInfoInternet_DescriptionShort = value
    End Set
  End Property


  Private _lbl_Main_Producer_AdditionalInfoInternet_DescriptionLong As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Hersteller - Internet-Zusatzinformation - Beschreibung des Herstellers für den Shop' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Producer_AdditionalInfoInternet")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Hersteller - Internet-Zusatzinformation - Beschreibung des Herstellers für den Shop' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Producer_AdditionalInfoInternet_DescriptionLong() As Text
    Get
      Return _lbl_Main_Producer_AdditionalInfoInternet_DescriptionLong
    End Get
    Set(ByVal value As Text)
      _lbl_Main_Producer_AdditionalInfoInternet_DescriptionLong = value
    End Set
  End Property


  Private _txt_Main_Producer_AdditionalInfoInternet_DescriptionShort As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Hersteller - Internet-Zusatzinformation - Kurzbeschreibung des Herstellers für den Shop' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Producer_AdditionalInfoInternet")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Hersteller - Internet-Zusatzinformation - Kurzbeschreibung des Herstellers für den Shop' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Producer_AdditionalInfoInternet_DescriptionShort() As Text
    Get
      Return _txt_Main_Producer_AdditionalInfoInternet_DescriptionShort
    End Get
    Set(ByVal value As Text)
      _txt_Main_Producer_AdditionalInfoInternet_DescriptionShort = value
    End Set
  End Property


  Private _txt_Main_Producer_AdditionalInfoInternet_DescriptionLong As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Hersteller - Internet-Zusatzinformation - Beschreibung des Herstellers für den Shop' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Producer_AdditionalInfoInternet")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Hersteller - Internet-Zusatzinformation - Beschreibung des Herstellers für den Shop' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Producer_AdditionalInfoInternet_DescriptionLong() As Text
    Get
      Return _txt_Main_Producer_AdditionalInfoInternet_DescriptionLong
    End Get
    Set(ByVal value As Text)
      _txt_Main_Producer_AdditionalInfoInternet_DescriptionLong = value
    End Set
  End Property


  ''' <summary>
  ''' This is a question text rather than a label. As with the other msg_ entries, #return# stays in
  ''' the stored string as literal text, because the setter does no replacement.
  ''' </summary>
  Private _msg_Main_Producer_AdditionalInfoInternet_Delete As String
  ''' <summary>
  ''' Hier geben Sie die Frage für 'Haupt - Hersteller - Internet-Zusatzinformation - Löschen der Internet-Zusatzinformation' ein.
  ''' <br>Platzhalter #return# - für Umbruch</br>
  ''' </summary>
  <System.ComponentModel.Category("Main_Producer_AdditionalInfoInternet")>
  <System.ComponentModel.Description("Hier geben Sie die Frage für 'Haupt - Hersteller - Internet-Zusatzinformation - Löschen der Internet-Zusatzinformation' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Producer_AdditionalInfoInternet_Delete() As String
    Get
      Return _msg_Main_Producer_AdditionalInfoInternet_Delete
    End Get
    Set(ByVal value As String)
      _msg_Main_Producer_AdditionalInfoInternet_Delete = value
    End Set
  End Property


#End Region


#Region "CashRegister"
  ''' <summary>
  ''' This region holds only the selection headline, under its own "CashRegister" category.
  ''' </summary>
  Private _lbl_CashRegister_Selection_Headline As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Kassen - Auswahl' ein.
  ''' </summary>
  <System.ComponentModel.Category("CashRegister")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Kassen - Auswahl' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_CashRegister_Selection_Headline() As Text
    Get
      Return _lbl_CashRegister_Selection_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_CashRegister_Selection_Headline = value
    End Set
  End Property


#End Region


#Region "EventTemplate (Ereignisvorlage)"
  ''' <summary>
  ''' Everything from here on uses the "EventTemplate" category. That category string is the only
  ''' thing that groups these entries in the grid.
  ''' </summary>
  Private _btn_EventTemplate As TextType
  ''' <summary>
  ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Ereignis-Vorlagen' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ereignis-Vorlagen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_EventTemplate() As TextType
    Get
      Return _btn_EventTemplate
    End Get
    Set(ByVal value As TextType)
      _btn_EventTemplate = value
    End Set
  End Property


  Private _lbl_EventTemplate_Headline As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlagen - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlagen - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_Headline() As Text
    Get
      Return _lbl_EventTemplate_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_Headline = value
    End Set
  End Property


  Private _lbl_EventTemplate_Headline_Register As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlagen - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlagen - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_Headline_Register() As Text
    Get
      Return _lbl_EventTemplate_Headline_Register
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_Headline_Register = value
    End Set
  End Property

  Private _lbl_EventTemplate_Headline_Search As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_Headline_Search() As Text
    Get
      Return _lbl_EventTemplate_Headline_Search
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_Headline_Search = value
    End Set
  End Property

  Private _lbl_EventTemplate_Headline_Selection As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_Headline_Selection() As Text
    Get
      Return _lbl_EventTemplate_Headline_Selection
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_Headline_Selection = value
    End Set
  End Property

  ''' <summary>
  ''' Matchcode has a label, a text field and a list column, each stored independently. Changing one
  ''' does not update the others.
  ''' </summary>
  Private _lbl_EventTemplate_Matchcode As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_Matchcode() As Text
    Get
      Return _lbl_EventTemplate_Matchcode
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_Matchcode = value
    End Set
  End Property


  ''' <summary>
  ''' Title likewise has a label, a text field and a list column, each held in its own field.
  ''' </summary>
  Private _lbl_EventTemplate_Title As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Title' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Title' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_Title() As Text
    Get
      Return _lbl_EventTemplate_Title
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_Title = value
    End Set
  End Property


  Private _lbl_EventTemplate_Text As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Text' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Text' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_Text() As Text
    Get
      Return _lbl_EventTemplate_Text
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_Text = value
    End Set
  End Property

  Private _lbl_EventTemplate_EventType As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Type' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Type' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_EventTemplate_EventType() As Text
    Get
      Return _lbl_EventTemplate_EventType
    End Get
    Set(ByVal value As Text)
      _lbl_EventTemplate_EventType = value
    End Set
  End Property

  Private _txt_EventTemplate_Matchcode As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_EventTemplate_Matchcode() As Text
    Get
      Return _txt_EventTemplate_Matchcode
    End Get
    Set(ByVal value As Text)
      _txt_EventTemplate_Matchcode = value
    End Set
  End Property


  Private _txt_EventTemplate_EventType As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_EventTemplate_EventType() As Text
    Get
      Return _txt_EventTemplate_EventType
    End Get
    Set(ByVal value As Text)
      _txt_EventTemplate_EventType = value
    End Set
  End Property

  Private _txt_EventTemplate_Title As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Subject' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Subject' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_EventTemplate_Title() As Text
    Get
      Return _txt_EventTemplate_Title
    End Get
    Set(ByVal value As Text)
      _txt_EventTemplate_Title = value
    End Set
  End Property

  Private _txt_EventTemplate_Text As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Text' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - Text' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_EventTemplate_Text() As Text
    Get
      Return _txt_EventTemplate_Text
    End Get
    Set(ByVal value As Text)
      _txt_EventTemplate_Text = value
    End Set
  End Property

  ''' <summary>
  ''' The list view caption itself is typed Text. Its column headers are separate String entries
  ''' that follow.
  ''' </summary>
  Private _lsv_EventTemplate As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View für 'Ereignis-Vorlage - Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Ereignis-Vorlage - Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_EventTemplate() As Text
    Get
      Return _lsv_EventTemplate
    End Get
    Set(ByVal value As Text)
      _lsv_EventTemplate = value
    End Set
  End Property

  ''' <summary>
  ''' The event template list has three column entries: Matchcode, Type and Title. A column added to
  ''' the list needs its own String entry here.
  ''' </summary>
  Private _lsv_clm_EventTemplate_Matchcode As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_EventTemplate_Matchcode() As String
    Get
      Return _lsv_clm_EventTemplate_Matchcode
    End Get
    Set(ByVal value As String)
      _lsv_clm_EventTemplate_Matchcode = value
    End Set
  End Property

  Private _lsv_clm_EventTemplate_Type As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - Type' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - Type' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_EventTemplate_Type() As String
    Get
      Return _lsv_clm_EventTemplate_Type
    End Get
    Set(ByVal value As String)
      _lsv_clm_EventTemplate_Type = value
    End Set
  End Property


  Private _lsv_clm_EventTemplate_Title As String
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - Titel' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - Titel' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_EventTemplate_Title() As String
    Get
      Return _lsv_clm_EventTemplate_Title
    End Get
    Set(ByVal value As String)
      _lsv_clm_EventTemplate_Title = value
    End Set
  End Property


  ''' <summary>
  ''' The two menu texts are a pair of choices, one for no template and one for picking a template.
  ''' Both are typed Text, like the labels.
  ''' </summary>
  Private _mnu_EventTemplate_TemplateNo As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Menü für 'Ereignis-Vorlage - Ereignisvorlage keine' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Ereignis-Vorlage - Ereignisvorlage keine' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_EventTemplate_TemplateNo() As Text
    Get
      Return _mnu_EventTemplate_TemplateNo
    End Get
    Set(ByVal value As Text)
      _mnu_EventTemplate_TemplateNo = value
    End Set
  End Property


  Private _mnu_EventTemplate_TemplateYes As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Menü für 'Ereignis-Vorlage - Ereignisvorlage Auswahl' ein.
  ''' </summary>
  <System.ComponentModel.Category("EventTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Ereignis-Vorlage - Ereignisvorlage Auswahl' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_EventTemplate_TemplateYes() As Text
    Get
      Return _mnu_EventTemplate_TemplateYes
    End Get
    Set(ByVal value As Text)
      _mnu_EventTemplate_TemplateYes = value
    End Set
  End Property


#End Region


End Class
