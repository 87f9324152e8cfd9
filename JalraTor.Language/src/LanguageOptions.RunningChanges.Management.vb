' Holds the replaceable captions and messages for a management screen and a running-changes screen
' as a part of the LanguageOptions partial class, one private backing field per overridable
' property. Every accessor is a plain pass-through with no validation, events or side effects, so
' a value stays Nothing until some caller assigns it. Category, Description and
' DesignerSerializationVisibility attributes are read by the standard property-grid and designer
' machinery: they group the entries, show the German help text and ask for the content of each
' value to be serialized. No call order is required between members, and the fields share no state
' with one another.
Imports System.ComponentModel
Imports ZenbeTix.Model

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Language"

#Region "Behavior"

#Region "Management"
    ''' <summary>
    ''' Backing store for the Management group, one field per property below; all start as Nothing
    ''' because no initializer or constructor in this part assigns them.
    ''' </summary>
    Private _lbl_Management_Headline As Text
    Private _lbl_Management_Info As Text
    Private _lbl_Management_LastExecute As Text
    Private _lbl_Management_Period As Text
    Private _lbl_Management_PeriodOverall As Text
    Private _lbl_Management_PeriodAppointedDate As Text
    Private _lbl_Management_Report_Name As Text
    Private _lbl_Management_Report_Description As Text
    ''' <summary>
    ''' These five fields hold the captions for process names, and each one is paired with a
    ''' property whose Description names a different kind of list.
    ''' </summary>
    Private _lbl_Management_ProcessName_OpenItemList As Text
    Private _lbl_Management_ProcessName_ItemList As Text
    Private _lbl_Management_ProcessName_OutgoingInvoiceList As Text
    Private _lbl_Management_ProcessName_CreditItemList As Text
    Private _lbl_Management_ProcessName_IncomingPaymentList As Text
    ''' <summary>
    ''' The txt_ fields are kept apart from the lbl_ fields of the same name stem because their
    ''' properties are described as captions of text fields rather than labels, so a report name can
    ''' carry two separate captions.
    ''' </summary>
    Private _txt_Management_Report_Name As Text
    Private _txt_Management_Report_Description As Text

    ''' <summary>
    ''' Category places the property under "Management" in a property grid, Description supplies the
    ''' German help line shown there, and DesignerSerializationVisibility.Content asks the designer
    ''' to write out the members of the assigned Text object instead of the reference alone.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_Headline As Text
        Get
            ' Returns the stored reference as is, so a caller that reads this before any
            ' assignment gets Nothing and must handle that itself.
            Return _lbl_Management_Headline
        End Get
        Set(ByVal Value As Text)
            ' Accepts any value including Nothing and replaces the earlier reference outright; no
            ' change notification is raised, so anything that already read the old value will not
            ' see the new one.
            _lbl_Management_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Overridable, like every property in this part, so a derived language class can supply a
    ''' different caption source without touching the backing field.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_Info As Text
        Get
            Return _lbl_Management_Info
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_Info = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description refers to the last execution of a process; the property holds only the
    ''' caption, and the timestamp itself is never stored here.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Letzte Ausführung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_LastExecute As Text
        Get
            Return _lbl_Management_LastExecute
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_LastExecute = Value
        End Set
    End Property

    ''' <summary>
    ''' This property starts a trio of period captions: a general one, an overall one and one for a
    ''' reference date, each kept as a separate Text so that each can be translated on its own.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Zeitraum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_Period As Text
        Get
            Return _lbl_Management_Period
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_Period = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description gives the meaning as a period over everything, which sets it apart from the
    ''' general period caption above.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Zeitraum über alles' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_PeriodOverall As Text
        Get
            Return _lbl_Management_PeriodOverall
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_PeriodOverall = Value
        End Set
    End Property

    ''' <summary>
    ''' The reference-date variant of the period caption; like the other two, it does not depend on
    ''' their values.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Zeitraum Stichtag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_PeriodAppointedDate As Text
        Get
            Return _lbl_Management_PeriodAppointedDate
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_PeriodAppointedDate = Value
        End Set
    End Property

    ''' <summary>
    ''' This label caption for the report name is matched by txt_Management_Report_Name further
    ''' down; changing one does not change the other.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Report-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_Report_Name As Text
        Get
            Return _lbl_Management_Report_Name
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_Report_Name = Value
        End Set
    End Property

    ''' <summary>
    ''' This label caption for the report description is matched by
    ''' txt_Management_Report_Description.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_Report_Description As Text
        Get
            Return _lbl_Management_Report_Description
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_Report_Description = Value
        End Set
    End Property

    ''' <summary>
    ''' The caption for the open-item list process name.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Offene-Posten Liste' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_ProcessName_OpenItemList As Text
        Get
            Return _lbl_Management_ProcessName_OpenItemList
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_ProcessName_OpenItemList = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description explains that this list is like the open-item list but also covers entries
    ''' that have been paid, so the wording should make clear how it differs from
    ''' lbl_Management_ProcessName_OpenItemList.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Posten Liste (wie offene Posten nur mit allen auch gezahlten Einträgen)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_ProcessName_ItemList As Text
        Get
            Return _lbl_Management_ProcessName_ItemList
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_ProcessName_ItemList = Value
        End Set
    End Property

    ''' <summary>
    ''' The caption for the outgoing-invoice list process name.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Rechnungsausgangs-Liste' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_ProcessName_OutgoingInvoiceList As Text
        Get
            Return _lbl_Management_ProcessName_OutgoingInvoiceList
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_ProcessName_OutgoingInvoiceList = Value
        End Set
    End Property

    ''' <summary>
    ''' The caption for the process name of the outgoing credit-note list.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Gutschrift-Ausgangs Liste' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_ProcessName_CreditItemList As Text
        Get
            Return _lbl_Management_ProcessName_CreditItemList
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_ProcessName_CreditItemList = Value
        End Set
    End Property

    ''' <summary>
    ''' The caption for the incoming-payment list process name, which is the last of the five
    ''' process-name captions.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verwaltung - Prozess - Zahlungseingangs-Liste' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Management_ProcessName_IncomingPaymentList As Text
        Get
            Return _lbl_Management_ProcessName_IncomingPaymentList
        End Get
        Set(ByVal Value As Text)
            _lbl_Management_ProcessName_IncomingPaymentList = Value
        End Set
    End Property

    ''' <summary>
    ''' The text-field counterpart to lbl_Management_Report_Name; the Description speaks of a text
    ''' field's caption, not of the value a user types.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verwaltung - Prozess - Report-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Management_Report_Name As Text
        Get
            Return _txt_Management_Report_Name
        End Get
        Set(ByVal Value As Text)
            _txt_Management_Report_Name = Value
        End Set
    End Property

    ''' <summary>
    ''' The text-field counterpart to lbl_Management_Report_Description, stored independently of the
    ''' label.
    ''' </summary>
    <Category("Management")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verwaltung - Prozess - Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Management_Report_Description As Text
        Get
            Return _txt_Management_Report_Description
        End Get
        Set(ByVal Value As Text)
            _txt_Management_Report_Description = Value
        End Set
    End Property

#End Region

#Region "RunningChanges"
    ''' <summary>
    ''' The two button fields use TextType, while the radio-button fields use Text, so a button
    ''' caption cannot be assigned from a radio caption field without whatever conversion those
    ''' types allow.
    ''' </summary>
    Private _btn_RunningChanges_Start As TextType
    Private _btn_RunningChanges_ShowStart As TextType
    ''' <summary>
    ''' Eight radio-button captions, one per subject a running change can target according to the
    ''' Descriptions: customer, supplier, agent, association, employee, manufacturer, object and
    ''' article.
    ''' </summary>
    Private _rad_RunningChanges_SelectionCustomer As Text
    Private _rad_RunningChanges_SelectionDistributor As Text
    Private _rad_RunningChanges_SelectionAgent As Text
    Private _rad_RunningChanges_SelectionAssociation As Text
    Private _rad_RunningChanges_SelectionUser As Text
    Private _rad_RunningChanges_SelectionProducer As Text
    Private _rad_RunningChanges_SelectionObject As Text
    Private _rad_RunningChanges_SelectionArticle As Text
    ''' <summary>
    ''' The message fields are plain String rather than Text, so each holds a single string value
    ''' with no further structure from this class.
    ''' </summary>
    Private _msg_RunningChanges_NoRubricSelected As String
    Private _msg_RunningChanges_OtherSelection As String
    Private _msg_RunningChanges_Start As String
    Private _msg_RunningChanges_QuestionEnd As String
    Private _msg_RunningChanges_Rollback As String
    Private _msg_RunningChanges_End As String
    Private _msg_RunningChanges_NoPriceRubricSelected As String


    ''' <summary>
    ''' Caption for the button that starts a running change, typed as TextType like its ShowStart
    ''' sibling.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Änderung fortlaufend - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RunningChanges_Start As TextType
        Get
            Return _btn_RunningChanges_Start
        End Get
        Set(ByVal Value As TextType)
            _btn_RunningChanges_Start = Value
        End Set
    End Property

    ''' <summary>
    ''' Described as a show-and-start button, distinct from the plain start button above; the two
    ''' captions are stored separately.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Änderung fortlaufend - Anzeige/Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RunningChanges_ShowStart As TextType
        Get
            Return _btn_RunningChanges_ShowStart
        End Get
        Set(ByVal Value As TextType)
            _btn_RunningChanges_ShowStart = Value
        End Set
    End Property

    ''' <summary>
    ''' The first of the eight radio captions; each is independent, and nothing here enforces that
    ''' only one is set or that all are filled in.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionCustomer As Text
        Get
            Return _rad_RunningChanges_SelectionCustomer
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionCustomer = Value
        End Set
    End Property

    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionDistributor As Text
        Get
            Return _rad_RunningChanges_SelectionDistributor
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionDistributor = Value
        End Set
    End Property

    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionAgent As Text
        Get
            Return _rad_RunningChanges_SelectionAgent
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionAgent = Value
        End Set
    End Property

    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Verbände' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionAssociation As Text
        Get
            Return _rad_RunningChanges_SelectionAssociation
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionAssociation = Value
        End Set
    End Property

    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionUser As Text
        Get
            Return _rad_RunningChanges_SelectionUser
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionUser = Value
        End Set
    End Property

    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Hersteller' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionProducer As Text
        Get
            Return _rad_RunningChanges_SelectionProducer
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionProducer = Value
        End Set
    End Property

    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Objekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionObject As Text
        Get
            Return _rad_RunningChanges_SelectionObject
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionObject = Value
        End Set
    End Property

    <Category("RunningChanges")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung nach Voreinstellung - Änderung für Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_SelectionArticle As Text
        Get
            Return _rad_RunningChanges_SelectionArticle
        End Get
        Set(ByVal Value As Text)
            _rad_RunningChanges_SelectionArticle = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description tells editors that #return# marks a line break in this message; these
    ''' accessors store the string unchanged and do no replacement themselves.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Keine Rubrik ausgewählt' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_NoRubricSelected As String
        Get
            Return _msg_RunningChanges_NoRubricSelected
        End Get
        Set(ByVal Value As String)
            _msg_RunningChanges_NoRubricSelected = Value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description, this message covers a chosen setting that does not match the base
    ''' setting in the workflow; unlike its neighbours, the Description gives no #return# hint.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Einstellung stimmt nicht mit Grundeinstellung in Workflow überein")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_OtherSelection As String
        Get
            Return _msg_RunningChanges_OtherSelection
        End Get
        Set(ByVal Value As String)
            _msg_RunningChanges_OtherSelection = Value
        End Set
    End Property

    ''' <summary>
    ''' The message shown when a running change starts, and it also carries the #return# line-break
    ''' hint.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Start' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Start As String
        Get
            Return _msg_RunningChanges_Start
        End Get
        Set(ByVal Value As String)
            _msg_RunningChanges_Start = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description calls this a query asking whether the changes should be saved, so the text
    ''' should be phrased as a yes/no question rather than as a notice.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Abfrage für 'Änderung fortlaufend - Abfrage Änderungen speichern' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_QuestionEnd As String
        Get
            Return _msg_RunningChanges_QuestionEnd
        End Get
        Set(ByVal Value As String)
            _msg_RunningChanges_QuestionEnd = Value
        End Set
    End Property

    ''' <summary>
    ''' The message reporting that a change was undone, which is the negative outcome of the save
    ''' question above.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung rückgängig gemacht' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Rollback As String
        Get
            Return _msg_RunningChanges_Rollback
        End Get
        Set(ByVal Value As String)
            _msg_RunningChanges_Rollback = Value
        End Set
    End Property

    ''' <summary>
    ''' The message reporting that the changes were saved, which is the positive outcome of the save
    ''' question.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Anderungen gespeichert' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_End As String
        Get
            Return _msg_RunningChanges_End
        End Get
        Set(ByVal Value As String)
            _msg_RunningChanges_End = Value
        End Set
    End Property

    ''' <summary>
    ''' The message for the case where no way of changing prices was chosen, kept apart from the
    ''' general no-rubric message so each can be worded separately.
    ''' </summary>
    <Category("RunningChanges")>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Keine Änderungsart der Preise ausgewählt' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_NoPriceRubricSelected As String
        Get
            Return _msg_RunningChanges_NoPriceRubricSelected
        End Get
        Set(ByVal Value As String)
            _msg_RunningChanges_NoPriceRubricSelected = Value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
