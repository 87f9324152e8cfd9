#Region " IMPORTS "

Imports System.ComponentModel



#End Region ' IMPORTS

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


  '#################################################################################################################


#Region " Text-Properties "

  '-------------------------------------------------------------------------------------------------------------------

#Region " Dunning "

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Mahngebühr' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Mahngebühr' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dunning_Dunning3_DunningCharge As Text
    Get
      ' The getter adds no fallback of its own. Whatever the field holds, including Nothing,
      ' goes straight to the caller, so a caption that was never assigned must be handled where
      ' it is shown.
      Return Me._lbl_Dunning_Dunning3_DunningCharge
    End Get
    Set(value As Text)
      ' The setter accepts any value, Nothing included. It does not check the value and raises
      ' no change event, so a control already showing the old caption is not refreshed by this
      ' call.
      Me._lbl_Dunning_Dunning3_DunningCharge = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Offene Posten >=' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Offene Posten >=' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dunning_Dunning3_VoucherAccountingGreaterLike As Text
    Get
      ' The caption includes ">=", but only the label text is kept here. The comparison and the
      ' threshold amount are not part of this entry.
      Return Me._lbl_Dunning_Dunning3_VoucherAccountingGreaterLike
    End Get
    Set(value As Text)
      Me._lbl_Dunning_Dunning3_VoucherAccountingGreaterLike = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Frist (Tage) zwischen Mahnung 2 und Mahnung 3' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Frist (Tage) zwischen Mahnung 2 und Mahnung 3' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dunning_Dunning3_TermExceededDays2to3 As Text
    Get
      ' This caption is for the interval between the second and third reminder. It is a separate
      ' entry from the per-level days caption, and the number of days itself is not stored in
      ' this catalogue.
      Return Me._lbl_Dunning_Dunning3_TermExceededDays2to3
    End Get
    Set(value As Text)
      Me._lbl_Dunning_Dunning3_TermExceededDays2to3 = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dunning_ProcessName_Dunning1 As Text
    Get
      ' The property is Overridable, so a derived language class can replace it. An override
      ' that does not call MyBase never reads this field, and a value set here through the grid
      ' is then not what callers get.
      Return Me._lbl_Dunning_ProcessName_Dunning1
    End Get
    Set(value As Text)
      Me._lbl_Dunning_ProcessName_Dunning1 = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dunning_ProcessName_Dunning2 As Text
    Get
      Return Me._lbl_Dunning_ProcessName_Dunning2
    End Get
    Set(value As Text)
      Me._lbl_Dunning_ProcessName_Dunning2 = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dunning_ProcessName_Dunning3 As Text
    Get
      Return Me._lbl_Dunning_ProcessName_Dunning3
    End Get
    Set(value As Text)
      Me._lbl_Dunning_ProcessName_Dunning3 = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - Report-Name' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - Report-Name' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Report_Name As Text
    Get
      ' The Text entries use DesignerSerializationVisibility.Content, so the designer serializes
      ' the members of the held object rather than assigning a new one. Changes made in the grid
      ' therefore go into the object this field already holds.
      Return Me._txt_Dunning_Report_Name
    End Get
    Set(value As Text)
      Me._txt_Dunning_Report_Name = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - Beschreibung' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - Beschreibung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Report_Description As Text
    Get
      Return Me._txt_Dunning_Report_Description
    End Get
    Set(value As Text)
      Me._txt_Dunning_Report_Description = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Frist Überschreitung (Tage)' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Frist Überschreitung (Tage)' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning1_TermExceededDays As Text
    Get
      ' Only the caption of the days field is held here. The overdue day count for the first
      ' reminder is not stored in this catalogue.
      Return Me._txt_Dunning_Dunning1_TermExceededDays
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning1_TermExceededDays = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Mahngebühr' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Mahngebühr' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning1_DunningCharge As Text
    Get
      ' This holds the caption of the fee field, not the fee amount. Its type is Text, so no
      ' number lives in this entry.
      Return Me._txt_Dunning_Dunning1_DunningCharge
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning1_DunningCharge = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Offene Posten >=' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Offene Posten >=' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning1_VoucherAccountingGreaterLike As Text
    Get
      Return Me._txt_Dunning_Dunning1_VoucherAccountingGreaterLike
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning1_VoucherAccountingGreaterLike = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Kopie' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 1. Mahnung - Kopie' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning1_CopyName As Text
    Get
      Return Me._txt_Dunning_Dunning1_CopyName
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning1_CopyName = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Frist Überschreitung (Tage)' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Frist Überschreitung (Tage)' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning2_TermExceededDays As Text
    Get
      Return Me._txt_Dunning_Dunning2_TermExceededDays
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning2_TermExceededDays = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Mahngebühr' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Mahngebühr' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning2_DunningCharge As Text
    Get
      Return Me._txt_Dunning_Dunning2_DunningCharge
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning2_DunningCharge = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Offene Posten >=' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Offene Posten >=' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning2_VoucherAccountingGreaterLike As Text
    Get
      Return Me._txt_Dunning_Dunning2_VoucherAccountingGreaterLike
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning2_VoucherAccountingGreaterLike = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Frist (Tage) zwischen Mahnung 1 und Mahnung 2' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Frist (Tage) zwischen Mahnung 1 und Mahnung 2' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning2_TermExceededDays1to2 As Text
    Get
      ' The 1-to-2 interval caption is independent of txt_Dunning_Dunning2_TermExceededDays. A
      ' translation entered for one is not carried over to the other.
      Return Me._txt_Dunning_Dunning2_TermExceededDays1to2
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning2_TermExceededDays1to2 = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Kopie' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 2. Mahnung - Kopie' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning2_CopyName As Text
    Get
      Return Me._txt_Dunning_Dunning2_CopyName
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning2_CopyName = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Frist Überschreitung (Tage)' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Frist Überschreitung (Tage)' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning3_TermExceededDays As Text
    Get
      Return Me._txt_Dunning_Dunning3_TermExceededDays
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning3_TermExceededDays = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Mahngebühr' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Mahngebühr' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning3_DunningCharge As Text
    Get
      ' This is a separate entry from lbl_Dunning_Dunning3_DunningCharge. Both hold a caption
      ' for the third-level fee and are translated independently.
      Return Me._txt_Dunning_Dunning3_DunningCharge
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning3_DunningCharge = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Offene Posten >=' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Offene Posten >=' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning3_VoucherAccountingGreaterLike As Text
    Get
      ' This is kept apart from lbl_Dunning_Dunning3_VoucherAccountingGreaterLike. Changing one
      ' caption leaves the other as it was.
      Return Me._txt_Dunning_Dunning3_VoucherAccountingGreaterLike
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning3_VoucherAccountingGreaterLike = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Frist (Tage) zwischen Mahnung 2 und Mahnung 3' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Frist (Tage) zwischen Mahnung 2 und Mahnung 3' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning3_TermExceededDays2to3 As Text
    Get
      ' This pairs with lbl_Dunning_Dunning3_TermExceededDays2to3, and each keeps its own stored
      ' value.
      Return Me._txt_Dunning_Dunning3_TermExceededDays2to3
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning3_TermExceededDays2to3 = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Kopie' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mahnlauf - Prozess - 3. Mahnung - Kopie' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dunning_Dunning3_CopyName As Text
    Get
      ' Each reminder level has its own copy caption. Levels 1, 2 and 3 are stored in three
      ' distinct fields and are never derived from one another.
      Return Me._txt_Dunning_Dunning3_CopyName
    End Get
    Set(value As Text)
      Me._txt_Dunning_Dunning3_CopyName = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Versand-Auswahl - Alle versenden per Post' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Versand-Auswahl - Alle versenden per Post' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Dunning_DeliveryType_AllByPost As Text
    Get
      ' The three delivery captions are independent entries. Nothing here requires them to
      ' differ, so identical translations would make the options look the same.
      Return Me._rad_Dunning_DeliveryType_AllByPost
    End Get
    Set(value As Text)
      Me._rad_Dunning_DeliveryType_AllByPost = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Versand-Auswahl - Alle mit Postversand auswählen' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Versand-Auswahl - Alle mit Postversand auswählen' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Dunning_DeliveryType_PostByPost As Text
    Get
      Return Me._rad_Dunning_DeliveryType_PostByPost
    End Get
    Set(value As Text)
      Me._rad_Dunning_DeliveryType_PostByPost = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Versand-Auswahl - Alle mit Mailversand auswählen' ein.
  ''' </summary>
  <Category("Dunning")>
  <Description("Hier geben Sie die Beschriftung der RadioButton für 'Prozess - Versand-Auswahl - Alle mit Mailversand auswählen' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_Dunning_DeliveryType_MailByMail As Text
    Get
      Return Me._rad_Dunning_DeliveryType_MailByMail
    End Get
    Set(value As Text)
      Me._rad_Dunning_DeliveryType_MailByMail = value
    End Set
  End Property

#End Region ' Dunning

  '-------------------------------------------------------------------------------------------------------------------


#End Region ' Text-Properties

  '#################################################################################################################

#Region " Artikel - Drucktexte "

  ''' <summary>
  ''' Hier geben Sie die Info für 'Mahnlauf - Prozess - Keine SMTP Maileinstellung unter Programm-Workflow eingetragen' ein.
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Info für 'Mahnlauf - Prozess - Keine SMTP Maileinstellung unter Programm-Workflow eingetragen' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property Dunning_NoSMTP As String
    Get
      ' Unlike the Text entries above, this entry is a plain String. The getter returns it
      ' exactly as stored.
      Return Me._Dunning_NoSMTP
    End Get
    Set(value As String)
      ' The Category attribute files this dunning message under "Article" in the property grid.
      ' Translators will find it there, not under "Dunning".
      Me._Dunning_NoSMTP = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Info für 'Mahnlauf - Prozess - Abgebrochen' ein.
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Info für 'Mahnlauf - Prozess - Abgebrochen' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_Cancel As String
    Get
      Return Me._msg_Dunning_Cancel
    End Get
    Set(value As String)
      Me._msg_Dunning_Cancel = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Info - Aktuell in Bearbeitung' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Info - Aktuell in Bearbeitung' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_Info_Working As String
    Get
      ' The placeholder #anzds# has to stay in the translated text exactly as written. The
      ' setter stores the string unchanged and nothing here checks that the placeholder is still
      ' present or spelled the same.
      Return Me._msg_Dunning_Info_Working
    End Get
    Set(value As String)
      ' A value with no #anzds#, an empty string or Nothing is stored all the same. No
      ' replacement of the placeholder happens in this class.
      Me._msg_Dunning_Info_Working = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Info - Mahnprozess abgeschlossen' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Info - Mahnprozess abgeschlossen' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_Info_WorkingCompleted As String
    Get
      Return Me._msg_Dunning_Info_WorkingCompleted
    End Get
    Set(value As String)
      Me._msg_Dunning_Info_WorkingCompleted = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Info - Mahnprozess abgebrochen' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Info - Mahnprozess abgebrochen' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_Info_WorkingCancel As String
    Get
      Return Me._msg_Dunning_Info_WorkingCancel
    End Get
    Set(value As String)
      Me._msg_Dunning_Info_WorkingCancel = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - keine Mahnung gefunden' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - keine Mahnung gefunden' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoPrint_NoDunning As String
    Get
      ' Even the text for "no reminder found" documents the #anzds# placeholder. The setter
      ' still accepts a translation without it.
      Return Me._msg_Dunning_InfoPrint_NoDunning
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoPrint_NoDunning = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - drucke Mahnungen' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - drucke Mahnungen' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoPrint_DunningPrint As String
    Get
      Return Me._msg_Dunning_InfoPrint_DunningPrint
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoPrint_DunningPrint = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Mahnungen ausgegeben' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Mahnungen ausgegeben' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoPrint_DunningPrinted As String
    Get
      Return Me._msg_Dunning_InfoPrint_DunningPrinted
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoPrint_DunningPrinted = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - kein Kopien angelegt' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - kein Kopien angelegt' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoStatus_Copy_NoDunning As String
    Get
      Return Me._msg_Dunning_InfoStatus_Copy_NoDunning
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoStatus_Copy_NoDunning = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Kopien anlegen' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Kopien anlegen' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoPrint_CopyPrint As String
    Get
      Return Me._msg_Dunning_InfoPrint_CopyPrint
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoPrint_CopyPrint = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Kopien hinterlegt' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Kopien hinterlegt' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoPrint_CopyPrinted As String
    Get
      Return Me._msg_Dunning_InfoPrint_CopyPrinted
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoPrint_CopyPrinted = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - kein Mahnungstatus gesetzt' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - kein Mahnungstatus gesetzt' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoStatus_NoDunning As String
    Get
      Return Me._msg_Dunning_InfoStatus_NoDunning
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoStatus_NoDunning = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - setze Mahnungstatus' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - setze Mahnungstatus' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoStatus_Put As String
    Get
      ' The texts for "putting" (_Put) and "put" (_Set) are two separate fields. Translating one
      ' does not fill in the other.
      Return Me._msg_Dunning_InfoStatus_Put
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoStatus_Put = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Mahnungstatus gesetzt' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Mahnungstatus gesetzt' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoStatus_Set As String
    Get
      Return Me._msg_Dunning_InfoStatus_Set
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoStatus_Set = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Testversand abgeschlossen' ein.
  ''' Platzhalter #anzds# - für Anzahl der Datensätze
  ''' </summary>
  <Category("Article")>
  <Description("Hier geben Sie die Frage für 'Mahnlauf - Prozess - Druckinfo - Testversand abgeschlossen' ein." & vbNewLine & "Platzhalter #anzds# - für Anzahl der Datensätze")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dunning_InfoStatus_TestCompleted As String
    Get
      ' This completion message for the test dispatch is also filed under "Article" in the grid,
      ' as are the other status texts in this region.
      Return Me._msg_Dunning_InfoStatus_TestCompleted
    End Get
    Set(value As String)
      Me._msg_Dunning_InfoStatus_TestCompleted = value
    End Set
  End Property


#End Region ' Artikel - Drucktexte

  '#################################################################################################################

#Region " Label - Überschriften"
  '---------------------------------------------------------------------------------------------------------------------------------


  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Bestellmenge aus Umschlagfaktor berechnen - Überschrift' ein.
  ''' </summary>
  <Category("RunningChanges_Article_HandlingOfGoodsFactor")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Bestellmenge aus Umschlagfaktor berechnen - Überschrift' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Article_HandlingOfGoodsFactor_Headline As Text
    Get
      ' This has its own category, so the grid lists the headline and the info text apart from
      ' the dunning entries.
      Return Me._lbl_RunningChanges_Article_HandlingOfGoodsFactor_Headline
    End Get
    Set(value As Text)
      Me._lbl_RunningChanges_Article_HandlingOfGoodsFactor_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Bestellmenge aus Umschlagfaktor berechnen - Info' ein.
  ''' </summary>
  <Category("RunningChanges_Article_HandlingOfGoodsFactor")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Bestellmenge aus Umschlagfaktor berechnen - Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Article_HandlingOfGoodsFactor_Info As Text
    Get
      Return Me._lbl_RunningChanges_Article_HandlingOfGoodsFactor_Info
    End Get
    Set(value As Text)
      Me._lbl_RunningChanges_Article_HandlingOfGoodsFactor_Info = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation' an.
  ''' </summary>
  <Category("RunningChanges_ArticleInternetInfo")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation' an.")>
  Public Overridable Property LabelHeadline_RunningChanges_ArticleInternetInfo_1Normal As String
    Get
      ' The backing field is named with a _Private suffix instead of the leading underscore used
      ' above. A rename must change both the getter and the setter.
      Return Me.LabelHeadline_RunningChanges_ArticleInternetInfo_1Normal_Private
    End Get
    Set(ByVal value As String)
      ' This property has no DesignerSerializationVisibility attribute. It uses the designer's
      ' default Visible serialization, which writes the string value itself.
      Me.LabelHeadline_RunningChanges_ArticleInternetInfo_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation' an.
  ''' </summary>
  <Category("RunningChanges_ArticleInternetInfo")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation' an.")>
  Public Overridable Property LabelHeadline_RunningChanges_ArticleInternetInfo_3ToolTipNormal As String
    Get
      ' The tooltip text is a separate entry from the headline text above. Leaving it empty does
      ' not fall back to the headline here.
      Return Me.LabelHeadline_RunningChanges_ArticleInternetInfo_3ToolTipNormal_Private
    End Get
    Set(ByVal value As String)
      Me.LabelHeadline_RunningChanges_ArticleInternetInfo_3ToolTipNormal_Private = value
    End Set
  End Property

#End Region ' Label - Überschriften


End Class
