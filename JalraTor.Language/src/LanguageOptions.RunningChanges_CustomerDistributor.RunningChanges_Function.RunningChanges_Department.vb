' Supplies the captions and messages for the running-changes dialogs (function, department, event
' type, customer distributor, customer agent), plus two workflow user radio-button captions, as
' auto-implemented overridable properties on one part of the partial LanguageOptions class. Each
' property carries three attributes. Its German Description is shown by the Windows Forms property
' grid as help text, and its Category picks the grid group the entry appears under.
' DesignerSerializationVisibility.Content makes the designer serialize the contents of the held
' object rather than the reference. Most entries are of type Text, while the msg_ entries are
' plain Strings. No member here holds logic, so each value keeps its type's default until
' something assigns it.
Imports CSDatabase
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' This pair of radio-button captions is grouped under Workflow_User, not under a
    ''' running-changes category. Request is the option that asks before hand-entered article prices
    ''' are taken into a customer special condition, and Transfer below takes them over directly.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - Abfrage' ein."), Category("Workflow_User"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_Request As Text

    ''' <summary>
    ''' Caption for the direct-transfer option, the alternative to the Request caption above;
    ''' translate the two together so the choices read as a matching pair.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - direkte Übernahme' ein."), Category("Workflow_User"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_Transfer As Text

    ''' <summary>
    ''' The function, department and event-type groups share one five-caption pattern: Headline,
    ''' InfoNone, Info, and an Old/New pair. A new group of this kind should follow the same pattern
    ''' and give every member the group's own Category string, because that string alone decides the
    ''' grid group.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Funktion nach Voreinstellung - Überschrift' ein."), Category("RunningChanges_Function"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Function_Headline As Text

    ''' <summary>
    ''' Per its description, this is the info text for the state where nothing has been selected
    ''' yet, kept separate from the general Info caption below.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Funktion nach Voreinstellung - Info ohne Auswahl' ein."), Category("RunningChanges_Function"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Function_InfoNone As Text

    ''' <summary>
    ''' General info caption for the function change, used alongside the InfoNone text rather than
    ''' instead of it.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Funktion nach Voreinstellung - Info' ein."), Category("RunningChanges_Function"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Function_Info As Text

    ''' <summary>
    ''' Labels the current value that will be replaced; FunctionNew below labels the value replacing
    ''' it, so the two captions should read as a before/after pair.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Funktion nach Voreinstellung - Bisherige Funktion' ein."), Category("RunningChanges_Function"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Function_FunctionOld As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Funktion nach Voreinstellung - Neue Funktion' ein."), Category("RunningChanges_Function"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Function_FunctionNew As Text


    ''' <summary>
    ''' Department group with the same Headline, InfoNone, Info, Old, New layout as the function
    ''' group, under its own RunningChanges_Department category.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Abteilung nach Voreinstellung - Überschrift' ein."), Category("RunningChanges_Department"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Department_Headline As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Abteilung nach Voreinstellung - Info ohne Auswahl' ein."), Category("RunningChanges_Department"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Department_InfoNone As Text

    ''' <summary>
    ''' General department info caption; the no-selection case has its own InfoNone text above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Abteilung nach Voreinstellung - Info' ein."), Category("RunningChanges_Department"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Department_Info As Text

    ''' <summary>
    ''' Before/after pair for the department: DepartmentOld names the existing department and
    ''' DepartmentNew below names its replacement.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Abteilung nach Voreinstellung - Bisherige Abteilung' ein."), Category("RunningChanges_Department"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Department_DepartmentOld As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Abteilung nach Voreinstellung - Neue Abteilung' ein."), Category("RunningChanges_Department"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Department_DepartmentNew As Text

    ''' <summary>
    ''' Event-type group, again following the five-caption pattern, with Category
    ''' RunningChanges_EventType.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Ereignis-Art nach Voreinstellung - Überschrift' ein."), Category("RunningChanges_EventType"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_EventType_Headline As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Ereignis-Art nach Voreinstellung - Info ohne Auswahl' ein."), Category("RunningChanges_EventType"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_EventType_InfoNone As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Ereignis-Art nach Voreinstellung - Info' ein."), Category("RunningChanges_EventType"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_EventType_Info As Text

    ''' <summary>
    ''' Old/new captions for the event type; keep the wording parallel to the function and
    ''' department pairs so the dialogs look consistent.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Ereignis-Art nach Voreinstellung - Bisherige Ereignis-Art' ein."), Category("RunningChanges_EventType"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_EventType_EventTypeOld As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Ereignis-Art nach Voreinstellung - Neue Ereignis-Art' ein."), Category("RunningChanges_EventType"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_EventType_EventTypeNew As Text


    ''' <summary>
    ''' The customer-distributor group is wider than the others. Besides the main change of a
    ''' customer's distributor, it covers two sub-operations: changing the category in the
    ''' customer's distributor info, and making a distributor the standard. Each of these has its
    ''' own Headline and info texts below, all sharing the RunningChanges_CustomerDistributor
    ''' category.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Überschrift' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Headline As Text

    ''' <summary>
    ''' Sub-headline for the category change inside the customer's distributor info.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Kunden-Lieferantinfo - Überschrift' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Category_Headline As Text

    ''' <summary>
    ''' Sub-headline for setting the standard distributor in the customer's distributor info.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Standard-Lieferanten unter Kunden-Lieferantinfo - Überschrift' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Standard_Headline As Text

    ''' <summary>
    ''' No-selection info text for the main distributor change; the Category and Standard
    ''' sub-operations have their own InfoNone entries further down.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Info ohne Auswahl' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_InfoNone As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Info' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Info As Text

    ''' <summary>
    ''' An additional info caption that only this group has; the function, department and event-type
    ''' groups carry no InfoMore entry.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Weitere Info' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_InfoMore As Text

    ''' <summary>
    ''' Labels the distributor-at-customer preset that the change is based on.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde Voreinstellung' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_CustomerDistributor As Text

    ''' <summary>
    ''' Caption for the edit-type choice. Its two options are the Add and Remove radio-button
    ''' captions further down.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_EditType As Text

    ''' <summary>
    ''' No-selection info text for the category sub-operation.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Lieferant-Info des Kunden nach Voreinstellung - Info ohne Auswahl' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Category_InfoNone As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Lieferant-Info des Kunden - Info' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Category_Info As Text

    ''' <summary>
    ''' Edit-type caption for the category sub-operation, the counterpart of the main group's
    ''' EditType label.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Lieferant-Info des Kunden' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Category_EditType As Text

    ''' <summary>
    ''' The Standard sub-operation has a no-selection text and an info text but no edit-type caption
    ''' of its own.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Lieferant-Info des Kunden - Lieferant als Standard definieren - Info ohne Auswahl' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Standard_InfoNone As Text

    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Lieferant-Info des Kunden - Lieferant auf Standard setzen - Info' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerDistributor_Standard_Info As Text

    ''' <summary>
    ''' Captions for the two edit-type options of the main distributor change, adding or removing
    ''' the distributor. Both sit under the same Category as the EditType label.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - hinzufügen' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_CustomerDistributor_EditTypeAdd As Text

    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Art der Bearbeitung - entfernen' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_CustomerDistributor_EditTypeRemove As Text

    ''' <summary>
    ''' Message for the case where no distributor at customer has been chosen yet. Being a plain
    ''' String, it cannot hold line breaks as entered in the grid, so translators write the #return#
    ''' placeholder named in the description wherever a break is wanted.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Lieferanten beim Kunde nach Voreinstellung - Lieferanten beim Kunde - Noch keine Auswahl getroffen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerDistributor_NoCustomerDistributor As String


    ''' <summary>
    ''' Start message for the category sub-operation, following the same #return# convention as the
    ''' other msg_ strings.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Start - Kategorie unter Kunden-Lieferantinfo' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerDistributor_Category_Start As String

    ''' <summary>
    ''' Start message for the Standard sub-operation. Together with the Category start message
    ''' above, it gives each sub-operation its own opening text.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Start - Kunden-Lieferantinfo - Lieferant als Standard definieren' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerDistributor_Standard_Start As String

    ''' <summary>
    ''' The customer-agent group mirrors the distributor group, with a headline, category and
    ''' standard sub-headlines, and info texts. Its main entries use the
    ''' RunningChanges_CustomerAgent category.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Überschrift' ein."), Category("RunningChanges_CustomerAgent"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Headline As Text

    ''' <summary>
    ''' This sub-headline and the Standard one below carry Category
    ''' RunningChanges_CustomerDistributor, so the grid lists them with the distributor entries
    ''' despite their CustomerAgent name. The Category string, not the name prefix, decides where an
    ''' entry appears.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Kunden-Vertreterinfo - Überschrift' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Category_Headline As Text

    ''' <summary>
    ''' Sub-headline for setting the standard agent under the customer's agent info.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Standard-Vertreters unter Kunden-Vertreterinfo - Überschrift' ein."), Category("RunningChanges_CustomerDistributor"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Standard_Headline As Text

    ''' <summary>
    ''' No-selection info text for the agent change, in the CustomerAgent grid group together with
    ''' the main headline and Info.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Info ohne Auswahl' ein."), Category("RunningChanges_CustomerAgent"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_InfoNone As Text

    ''' <summary>
    ''' General info caption for the agent change. Unlike the distributor group, this part defines
    ''' no InfoMore, EditType or message entries for agents.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Info' ein."), Category("RunningChanges_CustomerAgent"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Info As Text

End Class
