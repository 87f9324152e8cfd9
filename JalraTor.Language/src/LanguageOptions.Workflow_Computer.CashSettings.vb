' Declares, as one part of the partial LanguageOptions class, the editable captions and message
' texts for the computer workflow screens, most of them for the cash register settings. Every
' member is a public Overridable property with a Description, which a property editor shows as
' help text, and a Category that groups all of them under one heading. The Text-typed members also
' ask the designer to serialize their contents. Most properties are auto-implemented, but a few
' use backing fields: the Text ones there ignore an assignment of Nothing, while the String ones
' store whatever they get. A subclass can override any member to supply other captions.
Option Explicit On
Imports System
Imports System.ComponentModel
Partial Public Class LanguageOptions 'KanBan
    Implements iLanguage_KanBan
    '#######################################################
    '##### BEGIN 1 - Workflow Daten / WorkFlow_Computer_KanBan
    '#######################################################
#Region "Workflow - Computer"
#Region "Konstanten"
#Region "Computer"
#Region "Allgemein"
    '#######################################################
    '##### BEGIN 1 - Workflow Computer / WorkFlow_Computer
    '#######################################################
#Region "Phase 1 - Computer Workflow - Fakturation - Kasse"
    ''' <summary>
    ''' Caption for the second cash display field. Content visibility makes the designer write out
    ''' the members of the Text object itself rather than assigning the reference, so captions
    ''' edited in place are persisted.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anzeigefeld 2' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_DisplayField2() As Text
    ''' <summary>
    ''' Caption for the third cash display field, with the same attributes and serialization as the
    ''' other display field captions.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anzeigefeld 3' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_DisplayField3() As Text
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anzeigefeld 4' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_DisplayField4() As Text
    ''' <summary>
    ''' Display field captions run from 2 to 5 in this part of the class, each as its own
    ''' auto-property with no validation, so any of them may hold Nothing.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anzeigefeld 5' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_DisplayField5() As Text
    ''' <summary>
    ''' Label caption for the article's default stock. It pairs with the text box caption
    ''' txt_WorkflowComputer_Billing_Cash_Stock further down, so a translation usually keeps both in
    ''' step.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Fakturation - Kasse - Standardlager des Artikels' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_Stock() As Text
#End Region
#Region "7 - Weitere Konstante Workflows"
    ''' <summary>
    ''' Unlike the auto-properties around it, this caption goes through an explicit backing field so
    ''' that the setter can filter what is stored.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Computer - Computer-Name' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_Name() As Text
        Get
            ' Returns the stored object as it is, which is Nothing until a non-Nothing value has
            ' been assigned at least once.
            Return _txt_Workflow_Computer_Name
        End Get
        Set(ByVal value As Text)
            ' An assignment of Nothing is silently dropped and the earlier caption stays. For
            ' example, setting "Name" and then Nothing still reads back "Name", so a caller cannot
            ' clear this caption by assigning Nothing.
            If Not IsNothing(value) Then
                _txt_Workflow_Computer_Name = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Caption for the temporary path field. Its getter and setter follow the same backing-field
    ''' pattern as the computer name caption.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Computer - Temporärer Pfad' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_TempPath() As Text
        Get
            Return _txt_Workflow_Computer_TempPath
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored here as well, so the temp path caption can be replaced but never
            ' reset to Nothing.
            If Not IsNothing(value) Then
                _txt_Workflow_Computer_TempPath = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Auto-implemented, so unlike the name, temp path and server captions around it, this one
    ''' accepts Nothing and stores it.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Computer-Workflow - Mail-Ordner 'Gesendete Elemente'' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_MailFolderPosted() As Text
    ''' <summary>
    ''' Caption for the computer's server field. It is kept in its own backing field and guarded
    ''' against Nothing in the same way.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Computer - Server-Tapi des Computers' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_ServerTapi() As Text
        Get
            Return _txt_Workflow_Computer_ServerTapi
        End Get
        Set(ByVal value As Text)
            ' Same rule as the other guarded setters: the previous value survives an assignment of
            ' Nothing.
            If Not IsNothing(value) Then
                _txt_Workflow_Computer_ServerTapi = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Caption for the VoIP account field. This is a plain auto-property with no guard on its
    ''' value.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Computer-Workflow - VoIP-Konto' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_VoIPAccount() As Text
#End Region
#Region "Weitere Konstante Fakturation - Phase 1 Kasse"
    ''' <summary>
    ''' First of three captions for numbering cash receipts: the identifier, the starting number
    ''' when the register starts, and the starting number after a year change.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Nummerierung Kassenbeleg - Kennung' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_CashNumberingCode() As Text
    ''' <summary>
    ''' Caption for the number that receipt numbering begins with when the register starts.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Nummerierung Kassenbeleg - Nummerbeginn bei Kassenstart' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_CashNumberingStart() As Text
    ''' <summary>
    ''' Caption for the number that receipt numbering restarts at when the year changes.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Nummerierung Kassenbeleg - Nummerbeginn bei Jahreswechsel' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_CashNumberingFollowingYear() As Text
    ''' <summary>
    ''' Same three captions as the receipt numbering above, here for return receipts. The two sets
    ''' only differ by the CashRetoure part of the property names.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Nummerierung Kassenbeleg-Retoure - Kennung' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_CashRetoure_CashNumberingCode() As Text
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Nummerierung Kassenbeleg-Retoure - Nummerbeginn bei Kassenstart' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_CashRetoure_CashNumberingStart() As Text
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Nummerierung Kassenbeleg-Retoure - Nummerbeginn bei Jahreswechsel' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_CashRetoure_CashNumberingFollowingYear() As Text
    ''' <summary>
    ''' Prefix and postfix captions come as a pair for the barcode scanner settings, and the postfix
    ''' caption follows directly below.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Prefix des genutzten Barcodescanners' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_BarcodeScannerPrefix() As Text
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Postfix des genutzten Barcodescanners' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_BarcodeScannerPostfix() As Text
    ''' <summary>
    ''' The millisecond unit exists only in the caption text. The property holds the caption of the
    ''' field, not the animation time itself.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Animationszeit in Millisekunden' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_AnimationTime() As Text
    ''' <summary>
    ''' Likewise, the minutes unit belongs to the caption, and the lock delay value is kept
    ''' elsewhere.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Zeit bis zur Sperrung in Minuten' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_TimeToLock() As Text
    ''' <summary>
    ''' Caption for the field that selects the template used when a voucher is created.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Vorlage für Gutscheinerstellung' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_BonusBoilerPlate() As Text
    ''' <summary>
    ''' Caption for the EC PIN field of the register settings.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - EC-PIN' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_EcPIN() As Text
    ''' <summary>
    ''' Text box caption for the article's default stock, the counterpart of the label caption
    ''' lbl_Workflow_Computer_Billing_Cash_Stock.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Workflow - Computer - Fakturation - Kasse - Standardlager des Artikels' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkflowComputer_Billing_Cash_Stock() As Text
    ''' <summary>
    ''' Caption for the register's financial accounting account.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Computer-Workflow - Fibu-Konto der Kasse' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_Billing_Cash_FASAccount() As Text
    ''' <summary>
    ''' Caption for the register's opening cash balance. Like the other captions, it is text only,
    ''' and the amount is held outside this class.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Textbox für 'Computer-Workflow - Anfangsbestand (Bargeld) der Kasse' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_Billing_Cash_OpeningBalanceSum() As Text
#Region "2 - Radio-Buttons Workflow - Computer - Fakturation - Kasse"
    ''' <summary>
    ''' Radio button captions start here. For the connection setting, only the serial option is
    ''' declared in this part of the class.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Anschluss - Seriell' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_ConnectSeriell As Text
    ''' <summary>
    ''' The display type group has one caption for "no display attached" and three for specific
    ''' device models. Radio buttons that share a container are mutually exclusive, so exactly one
    ''' of these captions describes the chosen display.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Display-Type - Kein angeschlossenes Display' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_DisplayType_None As Text
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Display-Type - Glancetron8802' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_DisplayType_Glancetron8802 As Text
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Display-Type - Glancetron8034' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_DisplayType_Glancetron8034 As Text
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Display-Type - EpsonDMD110' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_DisplayType_EpsonDMD110 As Text
    ''' <summary>
    ''' The cash drawer group has the same layout: one caption for "no drawer attached", then one
    ''' per drawer model.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Kassenschublade - Keine angeschlossene Kassenschublade' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_CashRegisterDrawer_None As Text
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Kassenschublade - Glancetron8040Baby' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_CashRegisterDrawer_Glancetron8040Baby As Text
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Kassenschublade - Glancetron8070' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_CashRegisterDrawer_Glancetron8070 As Text
    ''' <summary>
    ''' Normal and compact view form a two-option pair, and the compact view caption follows below.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Normale Ansicht' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_NormalView As Text
    ''' <summary>
    ''' Caption for the compact view choice, the alternative to the normal view above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Computer - Fakturation - Kasse - Kompakte Ansicht' ein."),
    Category("Workflow_Computer"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_WorkflowComputer_Billing_Cash_CompactView As Text
#End Region
#Region "1 - Label"
    ''' <summary>
    ''' Label caption for combining positions. It sits next to the checkbox caption below, which has
    ''' the same subject, so both appear together on the cash tab.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Label für 'Konstanten - Computer - Fakturation - Kasse - Positionen kombinieren' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkflowComputer_Billing_Cash_CaptionCombinePositions As Text
#End Region
#Region "1 - CheckBox"
    ''' <summary>
    ''' Checkbox caption for combining positions. Only the caption lives here, and the checked state
    ''' is not part of this class.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung einer Checkbox für 'Konstanten - Computer - Fakturation - Kasse - Positionen kombinieren' ein."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_WorkflowComputer_Billing_Cash_CombinePositions As Text
#End Region
#End Region
#Region "7 - Weitere Konstante Workflows"
#Region "3 - Konstante Workflows - Computers"
    ''' <summary>
    ''' Tab captions are plain Strings and leave out DesignerSerializationVisibility, so the
    ''' designer serializes the string value itself instead of its contents.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Computer-Workflow Allgemein' an."),
     Category("Workflow_Computer")>
    Public Overridable Property TabPage_WorkflowComputerGeneral_1Normal As String
        Get
            Return TabPage_WorkflowComputerGeneral_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No guard on Nothing here, unlike the Text setters with backing fields, so assigning
            ' Nothing does clear the tab caption.
            TabPage_WorkflowComputerGeneral_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption of the telephony tab, stored in its own private backing field with the same
    ''' unguarded setter.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Computer-Workflow Telefonie' an."),
     Category("Workflow_Computer")>
    Public Overridable Property TabPage_WorkflowComputerTelephony_1Normal As String
        Get
            Return TabPage_WorkflowComputerTelephony_1Normal_Private
        End Get
        Set(ByVal value As String)
            TabPage_WorkflowComputerTelephony_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption of the cash tab, which holds most of the Text captions declared above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für das TabPage 'Computer-Workflow Kasse' an."),
     Category("Workflow_Computer")>
    Public Overridable Property TabPage_WorkflowComputerCash_1Normal As String
        Get
            Return TabPage_WorkflowComputerCash_1Normal_Private
        End Get
        Set(ByVal value As String)
            TabPage_WorkflowComputerCash_1Normal_Private = value
        End Set
    End Property
#End Region
#End Region
#End Region
#End Region
#Region "Message-Boxes"
    ''' <summary>
    ''' Message text shown after the computer workflow is saved. Its description says the user must
    ''' restart the program on that computer before the change takes effect.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht einer Message-Box für das Speichern von Computerm-Workflow (Neustart des Programmnutzers auf dem entsprechenden Computer zur Aktivierung erforderlich) ein."),
     Category("Workflow_Computer")>
    Public Overridable Property Message_WorkflowComputerSaveInfo As String
        Get
            Return Message_WorkflowComputerSaveInfo_Private
        End Get
        Set(ByVal value As String)
            ' Stored without any check, so an empty string or Nothing is kept as it is.
            Message_WorkflowComputerSaveInfo_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The message text may contain the literal token #return# to mark a line break. A translation
    ''' must keep that token spelled exactly as written for the break to work.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'Konstanten - Computer - Löschen' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch"),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Workflow_Computer_Delete As String
    ''' <summary>
    ''' Supports three tokens: #return# for a line break, #Zeit# for the deletion date and time, and
    ''' #Benutzer# for the user who deleted the record. They have to appear verbatim in the text, in
    ''' whatever order the language needs.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'Konstanten - Computer - Bereits Gelöscht' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     Category("Workflow_Computer"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Workflow_Computer_Killed As String
#End Region
#End Region
    '##### END 1 - Workflow Computer / WorkFlow_Computer_KanBan
#End Region
End Class
