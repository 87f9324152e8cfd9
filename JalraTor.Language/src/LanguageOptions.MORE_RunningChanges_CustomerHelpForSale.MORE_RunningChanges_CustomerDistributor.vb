Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties"
#Region "Module"


#End Region

#Region "MORE_RunningChanges_CustomerDistributor"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - keine Bearbeitung' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - keine Bearbeitung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MORE_RunningChanges_CustomerDistributor_EditType_None() As Text
        Get
            ' Every property in this file has the same shape. The getter returns the backing field
            ' unchanged, and the setter stores whatever it receives with no check for Nothing or
            ' an empty value. A caption that was never assigned comes back as the field's initial
            ' value, so callers must handle that case themselves.
            Return Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_None
        End Get
        Set(ByVal Value As Text)
            ' None of these properties has an Implements clause, so none of them fulfils a member
            ' of iLanguage_KanBan. Renaming one does not affect that interface, but it does change
            ' the name the property editor shows and the name any designer serializer writes.
            Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_None = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - nur bearbeiten wenn Feld leer' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - nur bearbeiten wenn Feld leer' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MORE_RunningChanges_CustomerDistributor_EditType_Partial_Empty() As Text
        Get
            ' The supplier edit type has four options: no edit, edit only when the field is empty,
            ' edit only when it is not empty, and always edit. The sales-aid section further down
            ' has only three, and its single Partial option covers only the empty-field case.
            Return Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_Partial_Empty
        End Get
        Set(ByVal Value As Text)
            ' Because the property is Overridable, a derived class can replace this getter or
            ' setter. Any code that writes the backing field directly would then bypass that
            ' override.
            Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_Partial_Empty = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - nur bearbeiten wenn Feld nicht leer' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - nur bearbeiten wenn Feld nicht leer' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MORE_RunningChanges_CustomerDistributor_EditType_Partial_NotEmpty() As Text
        Get
            ' This is the counterpart of Partial_Empty: the caption for editing only fields that
            ' already hold a value. Keep the two wordings clearly distinct, since they sit side by
            ' side as alternatives.
            Return Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_Partial_NotEmpty
        End Get
        Set(ByVal Value As Text)
            Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_Partial_NotEmpty = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - immer Bearbeitung' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - immer Bearbeitung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MORE_RunningChanges_CustomerDistributor_EditType_Always() As Text
        Get
            ' This is the fourth option. Its caption should make clear that existing values are
            ' overwritten regardless of content, as opposed to the two conditional choices above.
            Return Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_Always
        End Get
        Set(ByVal Value As Text)
            Me._rad_MORE_RunningChanges_CustomerDistributor_EditType_Always = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - Lieferant-Info neu anlegen wenn keine für den Lieferanten vorhanden ist' ein.
    ''' </summary>
    ''' <value>Text</value>
    ''' <returns>Text</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Article_FastInput"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - Lieferant-Info neu anlegen wenn keine für den Lieferanten vorhanden ist' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MORE_RunningChanges_CustomerDistributor_New() As Text
        Get
            ' The Category attribute decides which group the property editor lists this entry
            ' under, independently of the region it sits in.
            Return Me._chk_MORE_RunningChanges_CustomerDistributor_New
        End Get
        Set(ByVal Value As Text)
            ' Like the radio-button captions this is stored as Text, not as a plain String like
            ' the msg_ entries. Code that assigns it must therefore supply a Text value.
            Me._chk_MORE_RunningChanges_CustomerDistributor_New = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Noch keinen Lieferanten ausgewählt' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Noch keinen Lieferanten ausgewählt' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerDistributor_NoCustomerDistributor() As String
        Get
            ' The message is kept as a plain String with any #return# placeholder still inside it.
            ' Nothing in this class turns the placeholder into a line break, so translators type
            ' it literally where a break belongs.
            Return Me._msg_MORE_RunningChanges_CustomerDistributor_NoCustomerDistributor
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerDistributor_NoCustomerDistributor = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Einstellung stimmt nicht mit Grundeinstellung überein'
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Einstellung stimmt nicht mit Grundeinstellung überein"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerDistributor_OtherCustomerDistributor() As String
        Get
            ' Unlike the neighbouring messages, the description of this one does not list the
            ' #return# placeholder. This message warns that the chosen setting differs from the
            ' basic setting.
            Return Me._msg_MORE_RunningChanges_CustomerDistributor_OtherCustomerDistributor
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerDistributor_OtherCustomerDistributor = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend starten' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend starten' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerDistributor_Start() As String
        Get
            ' This text is shown when the running changes for suppliers at customers are about to
            ' start. It may use #return# to split longer explanations over several lines.
            Return Me._msg_MORE_RunningChanges_CustomerDistributor_Start
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerDistributor_Start = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Abfrage für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend - Änderungen speichern' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Abfrage für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend - Änderungen speichern' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerDistributor_QuestionEnd() As String
        Get
            ' It is described as a query rather than a message, so the text is worded as a
            ' question asking whether the running changes should be saved.
            Return Me._msg_MORE_RunningChanges_CustomerDistributor_QuestionEnd
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerDistributor_QuestionEnd = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend - abgebrochen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend - abgebrochen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerDistributor_Rollback() As String
        Get
            ' This is one of two closing texts: it reports that the running changes were
            ' cancelled. Its wording should not suggest that anything was saved.
            Return Me._msg_MORE_RunningChanges_CustomerDistributor_Rollback
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerDistributor_Rollback = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend - abgeschlossen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerDistributor"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Änderungen fortlaufend - abgeschlossen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerDistributor_End() As String
        Get
            ' This is the other closing text: it reports that the running changes finished. Keep
            ' it distinguishable from the Rollback text above.
            Return Me._msg_MORE_RunningChanges_CustomerDistributor_End
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerDistributor_End = Value
        End Set
    End Property
#End Region

#Region "MORE_RunningChanges_CustomerHelpForSale"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Start' ein.
    ''' </summary>
    ''' <value>String, Icon, zulässiger Dateityp</value>
    ''' <returns>String, Icon, zulässiger Dateityp</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Start' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MORE_RunningChanges_CustomerHelpForSale_Start() As TextType
        Get
            ' Button captions use TextType, whereas labels and radio buttons use Text and messages
            ' use String. The setter accepts only TextType, so changing a property's type changes
            ' what every caller has to assign.
            Return Me._btn_MORE_RunningChanges_CustomerHelpForSale_Start
        End Get
        Set(ByVal Value As TextType)
            Me._btn_MORE_RunningChanges_CustomerHelpForSale_Start = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Überschrift' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_Headline() As Text
        Get
            ' This is the headline of the sales-aid dialog. It belongs to the group named in the
            ' Category attribute, which is what translators see in the property editor.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Headline
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Headline = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Info' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Info' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_Info() As Text
        Get
            ' The Info and InfoMore labels are two separate entries, so a translator can split the
            ' explanatory text across them.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Info
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Info = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Weitere Info' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Weitere Info' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_InfoMore() As Text
        Get
            ' This is the second, further information label, which follows the Info label in the
            ' same dialog.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_InfoMore
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_InfoMore = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Lieferant beim Kunde Voreinstellung' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Lieferant beim Kunde Voreinstellung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_Distributor() As Text
        Get
            ' This labels the default supplier at the customer in the sales-aid dialog. It is
            ' separate from the supplier section's own texts, so changing one does not change the
            ' other.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Distributor
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Distributor = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfe beim Kunde Voreinstellung' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfe beim Kunde Voreinstellung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_HelpForSale() As Text
        Get
            ' This labels the default sales aid at the customer, the value the batch update
            ' applies.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_HelpForSale
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_HelpForSale = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_EditType() As Text
        Get
            ' This is the heading over the edit-type radio buttons further down in this region.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_EditType
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_EditType = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Kontroll-Datum' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Kontroll-Datum' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_ControlDate() As Text
        Get
            ' This labels the control date of the sales aid.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_ControlDate
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_ControlDate = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Anzahl' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Anzahl' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_Count() As Text
        Get
            ' This labels the quantity of the sales aid.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Count
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_Count = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Anzahl auch im Einzelbereich übertragen' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Anzahl auch im Einzelbereich übertragen' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_CountMore() As Text
        Get
            ' This labels the option to transfer the quantity into the single area as well. It is
            ' stored separately from the Count label so the two can be worded differently.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_CountMore
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_CountMore = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Information' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Information' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MORE_RunningChanges_CustomerHelpForSale_HelpForSaleInfo() As Text
        Get
            ' This is a further information label for the sales aid, separate from the Info and
            ' InfoMore labels above.
            Return Me._lbl_MORE_RunningChanges_CustomerHelpForSale_HelpForSaleInfo
        End Get
        Set(ByVal Value As Text)
            Me._lbl_MORE_RunningChanges_CustomerHelpForSale_HelpForSaleInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - keine Bearbeitung' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - keine Bearbeitung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MORE_RunningChanges_CustomerHelpForSale_EditType_None() As Text
        Get
            ' This is the first of the three sales-aid edit types: no edit.
            Return Me._rad_MORE_RunningChanges_CustomerHelpForSale_EditType_None
        End Get
        Set(ByVal Value As Text)
            Me._rad_MORE_RunningChanges_CustomerHelpForSale_EditType_None = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - nur bearbeiten wenn Feld leer' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - nur bearbeiten wenn Feld leer' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MORE_RunningChanges_CustomerHelpForSale_EditType_Partial() As Text
        Get
            ' Despite the general name, its description limits this option to editing only when
            ' the field is empty. There is no not-empty variant in this section, unlike the
            ' supplier section.
            Return Me._rad_MORE_RunningChanges_CustomerHelpForSale_EditType_Partial
        End Get
        Set(ByVal Value As Text)
            Me._rad_MORE_RunningChanges_CustomerHelpForSale_EditType_Partial = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - immer Bearbeitung' ein.
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - immer Bearbeitung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MORE_RunningChanges_CustomerHelpForSale_EditType_Always() As Text
        Get
            ' This is the last of the three sales-aid edit types: always edit, whatever the field
            ' holds.
            Return Me._rad_MORE_RunningChanges_CustomerHelpForSale_EditType_Always
        End Get
        Set(ByVal Value As Text)
            Me._rad_MORE_RunningChanges_CustomerHelpForSale_EditType_Always = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - Lieferant-Info neu anlegen wenn keine für den Verkaufshilfen vorhanden ist' ein.
    ''' </summary>
    ''' <value>Text</value>
    ''' <returns>Text</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Article_FastInput"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Art der Bearbeitung - Lieferant-Info neu anlegen wenn keine für den Verkaufshilfen vorhanden ist' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MORE_RunningChanges_CustomerHelpForSale_New() As Text
        Get
            ' As with the supplier checkbox, the Category attribute here decides the
            ' property-editor group regardless of the surrounding region.
            Return Me._chk_MORE_RunningChanges_CustomerHelpForSale_New
        End Get
        Set(ByVal Value As Text)
            Me._chk_MORE_RunningChanges_CustomerHelpForSale_New = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Noch keinen Lieferanten ausgewählt' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Noch keinen Lieferanten ausgewählt' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerHelpForSale_NoCustomerDistributor() As String
        Get
            ' This message sits in the sales-aid section but reports that no supplier has been
            ' chosen yet, so the sales-aid run also expects a supplier selection. It may contain
            ' #return#.
            Return Me._msg_MORE_RunningChanges_CustomerHelpForSale_NoCustomerDistributor
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerHelpForSale_NoCustomerDistributor = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Noch keine Verkaufshilfe ausgewählt' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Noch keine Verkaufshilfe ausgewählt' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerHelpForSale_NoCustomerHelpForSale() As String
        Get
            ' This reports that no sales aid has been chosen yet, which is the second selection
            ' the sales-aid run checks for. It may contain #return#.
            Return Me._msg_MORE_RunningChanges_CustomerHelpForSale_NoCustomerHelpForSale
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerHelpForSale_NoCustomerHelpForSale = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Einstellung stimmt nicht mit Grundeinstellung überein'
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Einstellung stimmt nicht mit Grundeinstellung überein"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerHelpForSale_OtherCustomerHelpForSale() As String
        Get
            ' As in the supplier section, this mismatch message is described without the #return#
            ' placeholder. It warns that the setting differs from the basic setting.
            Return Me._msg_MORE_RunningChanges_CustomerHelpForSale_OtherCustomerHelpForSale
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerHelpForSale_OtherCustomerHelpForSale = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend starten' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend starten' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerHelpForSale_Start() As String
        Get
            ' This is shown when the running changes for sales aids at customers start. #return#
            ' may be used for line breaks.
            Return Me._msg_MORE_RunningChanges_CustomerHelpForSale_Start
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerHelpForSale_Start = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Abfrage für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend - Änderungen speichern' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Abfrage für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend - Änderungen speichern' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerHelpForSale_QuestionEnd() As String
        Get
            ' This is a query: it should be worded as a question asking whether the sales-aid
            ' changes are to be saved.
            Return Me._msg_MORE_RunningChanges_CustomerHelpForSale_QuestionEnd
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerHelpForSale_QuestionEnd = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend - abgebrochen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend - abgebrochen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerHelpForSale_Rollback() As String
        Get
            ' This reports that the sales-aid run was cancelled, and pairs with the End text
            ' below.
            Return Me._msg_MORE_RunningChanges_CustomerHelpForSale_Rollback
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerHelpForSale_Rollback = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend - abgeschlossen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("MORE_RunningChanges_CustomerHelpForSale"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung der Verkaufshilfe beim Kunde nach Voreinstellung - Verkaufshilfen beim Kunde - Änderungen fortlaufend - abgeschlossen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MORE_RunningChanges_CustomerHelpForSale_End() As String
        Get
            ' This reports that the sales-aid run finished.
            Return Me._msg_MORE_RunningChanges_CustomerHelpForSale_End
        End Get
        Set(ByVal Value As String)
            Me._msg_MORE_RunningChanges_CustomerHelpForSale_End = Value
        End Set
    End Property
#End Region


#Region "Interface"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Export - Start' ein.
    ''' </summary>
    ''' <value>String, Icon, zulässiger Dateityp</value>
    ''' <returns>String, Icon, zulässiger Dateityp</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Interface"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Export - Start' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Interface_Export_Start() As TextType
        Get
            ' The interface buttons use TextType like the other button captions. This one starts
            ' the export.
            Return Me._btn_Interface_Export_Start
        End Get
        Set(ByVal Value As TextType)
            Me._btn_Interface_Export_Start = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Export - Pfad-Auswahl' ein.
    ''' </summary>
    ''' <value>String, Icon, zulässiger Dateityp</value>
    ''' <returns>String, Icon, zulässiger Dateityp</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Interface"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Export - Pfad-Auswahl' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Interface_Export_PathSelection() As TextType
        Get
            ' This is the button that chooses the export path. It is a separate entry from the
            ' start button so the two can carry different captions.
            Return Me._btn_Interface_Export_PathSelection
        End Get
        Set(ByVal Value As TextType)
            Me._btn_Interface_Export_PathSelection = Value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Import - Start' ein.
    ''' </summary>
    ''' <value>String, Icon, zulässiger Dateityp</value>
    ''' <returns>String, Icon, zulässiger Dateityp</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Interface"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Import - Start' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Interface_Import_Start() As TextType
        Get
            ' This starts the import. Only a start button is defined for the import in this
            ' region.
            Return Me._btn_Interface_Import_Start
        End Get
        Set(ByVal Value As TextType)
            Me._btn_Interface_Import_Start = Value
        End Set
    End Property
#End Region


#End Region

End Class
