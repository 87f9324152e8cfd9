' Stores the captions and message templates grouped under the categories
' RunningChanges_CustomerAgent, RunningChanges_CustomerAssociation and Transfer. Each one is a
' read/write property that passes straight through to its own underscore-prefixed backing field,
' with no validation, conversion or notification, so a later read returns exactly what was last
' stored. The attributes come from System.ComponentModel, which is why it is imported. Category
' groups the entries in a property grid, Description supplies the help text shown there, and
' DesignerSerializationVisibility.Content makes the designer serializer write out the members of
' the Text and Menu objects instead of a reference to them.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "RunningChanges_CustomerAgent"

    ''' <summary>
    ''' Beschriftungen für das Label - Info - Weitere Info
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Weitere Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_InfoMore As Text
        Get
            ' Returns the stored Text object as held. There is no default value and no lazy
            ' creation, so before any assignment this read yields Nothing.
            Return Me._lbl_RunningChanges_CustomerAgent_InfoMore
        End Get
        Set(value As Text)
            ' Accepts any value, Nothing included, and overwrites the previous one. No event is
            ' raised here, so nothing is told that the caption changed; readers see the new value
            ' only when they read the property again.
            Me._lbl_RunningChanges_CustomerAgent_InfoMore = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Label - Info - Vertreter beim Kunde Voreinstellung
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Vertreter beim Kunde Voreinstellung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_CustomerAgent As Text
        Get
            ' Because the property is Overridable, a derived class may replace this getter. An
            ' override that never reads the backing field would hide whatever the setter stored.
            Return Me._lbl_RunningChanges_CustomerAgent_CustomerAgent
        End Get
        Set(value As Text)
            ' The getter and setter share this one field and nothing else. A value written here is
            ' the value the next read returns, unless an override steps in.
            Me._lbl_RunningChanges_CustomerAgent_CustomerAgent = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Label - Info - Art der Bearbeitung
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Art der Bearbeitung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_EditType As Text
        Get
            ' This caption shares its category with the add and remove radio-button captions
            ' further down. A categorized property grid lists all of them under the
            ' RunningChanges_CustomerAgent heading.
            Return Me._lbl_RunningChanges_CustomerAgent_EditType
        End Get
        Set(value As Text)
            ' The setter does not compare against the old value. Assigning the same object again
            ' changes nothing observable.
            Me._lbl_RunningChanges_CustomerAgent_EditType = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Label - Info - Info
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Vertreter-Info des Kunden nach Voreinstellung - Info ohne Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Category_InfoNone As Text
        Get
            ' Category_InfoNone and Category_Info are stored in separate fields, so changing one
            ' caption never alters the other. If their wording should match, both must be
            ' maintained.
            Return Me._lbl_RunningChanges_CustomerAgent_Category_InfoNone
        End Get
        Set(value As Text)
            ' Under Content serialization, designer-generated code sets the members of the object
            ' returned by the getter rather than calling this setter. A Nothing value therefore
            ' leaves the designer nothing to fill.
            Me._lbl_RunningChanges_CustomerAgent_Category_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Label - Info - Kategorie
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Vertreter-Info des Kunden - Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Category_Info As Text
        Get
            ' The getter does no lookup by language or culture. Whichever Text was last stored is
            ' returned, whatever UI language is active.
            Return Me._lbl_RunningChanges_CustomerAgent_Category_Info
        End Get
        Set(value As Text)
            ' Neither this property nor any other here carries an Implements clause. By itself,
            ' none of them satisfies a member of iLanguage_KanBan.
            Me._lbl_RunningChanges_CustomerAgent_Category_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Label - Info - Kategorie - Art der Bearbeitung
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Vertreter-Info des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Category_EditType As Text
        Get
            ' Category_EditType is a different field from the plain EditType caption above. The
            ' two edit-type captions can therefore carry different wording.
            Return Me._lbl_RunningChanges_CustomerAgent_Category_EditType
        End Get
        Set(value As Text)
            ' After this assignment, the field no longer refers to the previously stored Text.
            Me._lbl_RunningChanges_CustomerAgent_Category_EditType = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Info ohne Auswahl - Vertreter in der Kunden-Vertreterinfo als Standard definieren
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Vertreter-Info des Kunden - Vertreter als Standard definieren - Info ohne Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Standard_InfoNone As Text
        Get
            ' By their Description texts, Standard_InfoNone is the caption for the no-selection
            ' case and Standard_Info the one used otherwise. Each reads from its own independent
            ' field.
            Return Me._lbl_RunningChanges_CustomerAgent_Standard_InfoNone
        End Get
        Set(value As Text)
            ' Storing Nothing is allowed, and later reads then return Nothing. Code that uses the
            ' result's members needs a real value to have been set first.
            Me._lbl_RunningChanges_CustomerAgent_Standard_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für "Vertreter der Kunden-Vertreterinfo als Standard definieren"
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Vertreter-Info des Kunden - Vertreter auf Standard setzen - Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAgent_Standard_Info As Text
        Get
            ' Reading has no side effects. A property grid can call this getter on every redraw
            ' without changing any state.
            Return Me._lbl_RunningChanges_CustomerAgent_Standard_Info
        End Get
        Set(value As Text)
            ' The Description text is fixed when the code is compiled and stays the same whatever
            ' value is stored through this setter.
            Me._lbl_RunningChanges_CustomerAgent_Standard_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für "Bearbeitungsart - hinzufügen"
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Art der Bearbeitung - hinzufügen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_CustomerAgent_EditTypeAdd As Text
        Get
            ' EditTypeAdd and EditTypeRemove are stored separately. Nothing here keeps them
            ' distinct, so identical captions for both buttons are accepted.
            Return Me._rad_RunningChanges_CustomerAgent_EditTypeAdd
        End Get
        Set(value As Text)
            ' Like the label setters, this one writes straight through with no trimming or length
            ' check, so the stored content is kept exactly as given.
            Me._rad_RunningChanges_CustomerAgent_EditTypeAdd = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für "Bearbeitungsart - entfernen"
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Art der Bearbeitung - entfernen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_CustomerAgent_EditTypeRemove As Text
        Get
            ' Returns the remove caption. It carries the same Category string as the add caption,
            ' so both appear under one group heading.
            Return Me._rad_RunningChanges_CustomerAgent_EditTypeRemove
        End Get
        Set(value As Text)
            Me._rad_RunningChanges_CustomerAgent_EditTypeRemove = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Noch keine Selektion getroffen"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Vertreter beim Kunde nach Voreinstellung - Vertreter beim Kunde - Noch keine Auswahl getroffen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerAgent_NoCustomerAgent As String
        Get
            ' Returns the raw message template; no #return# replacement happens here. For example,
            ' a stored "First#return#Second" comes back with the marker still in it, and turning
            ' it into a line break is left to whatever code displays the text.
            Return Me._msg_RunningChanges_CustomerAgent_NoCustomerAgent
        End Get
        Set(value As String)
            ' .NET strings are immutable, so the caller cannot alter the stored message after
            ' passing it in. Only another call to this setter replaces it.
            Me._msg_RunningChanges_CustomerAgent_NoCustomerAgent = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Kategorie unter Kunden-Vertreterinfo"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Start - Kategorie unter Kunden-Vertreterinfo' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerAgent_Category_Start As String
        Get
            ' Nothing and "" are distinct values in this field. VB's = operator treats them as
            ' equal, though, so a test such as value = "" on the result matches both an unset and
            ' an empty message.
            Return Me._msg_RunningChanges_CustomerAgent_Category_Start
        End Get
        Set(value As String)
            ' The template is stored character for character. There is no check that it contains
            ' #return# or any other placeholder, so a template without markers is accepted as
            ' well.
            Me._msg_RunningChanges_CustomerAgent_Category_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Kunden-Vertretreinfo als Standard setzen"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAgent"), Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Start - Kunden-Vertreterinfo - Vertreter als Standard definieren' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerAgent_Standard_Start As String
        Get
            ' This message's Description names only #return#. The Transfer messages further down
            ' also name #KonstantenArt# and #MatchcodeOut#.
            Return Me._msg_RunningChanges_CustomerAgent_Standard_Start
        End Get
        Set(value As String)
            ' Within this region, a call to this setter is the only code shown that writes the
            ' field.
            Me._msg_RunningChanges_CustomerAgent_Standard_Start = value
        End Set
    End Property

#End Region 'RunningChanges_CustomerAgent

#Region "RunningChanges_CustomerAssociation"

    ''' <summary>
    ''' Überschrift des Info ohne Auswahl
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Headline As Text
        Get
            ' The Association region follows the Agent region caption for caption. It also has
            ' three Headline captions and a plain InfoNone and Info pair that the Agent region
            ' lacks, each backed by its own field.
            Return Me._lbl_RunningChanges_CustomerAssociation_Headline
        End Get
        Set(value As Text)
            ' The Category attribute is only a grouping string for tools. Changing it moves the
            ' entry to another group in the property grid but does not affect how the value is
            ' stored or read.
            Me._lbl_RunningChanges_CustomerAssociation_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Überschrift - Info für Kategorie
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Kunden-Verbandinfo - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Category_Headline As Text
        Get
            ' The Category headline is independent of the plain headline above. No headline getter
            ' derives its text from another one.
            Return Me._lbl_RunningChanges_CustomerAssociation_Category_Headline
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_Category_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Überschrift Info für Kategorie als Standard definieren
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Standard-Verbandes unter Kunden-Verbandinfo - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Standard_Headline As Text
        Get
            ' Returns the headline for the standard-association view. Like every getter here, it
            ' gives back the field with no fallback to another caption when it is Nothing.
            Return Me._lbl_RunningChanges_CustomerAssociation_Standard_Headline
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_Standard_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Info ohne Auswahl
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Info ohne Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_InfoNone As Text
        Get
            ' The getter cannot tell whether anything is selected. Choosing between InfoNone and
            ' Info is up to the code that reads these properties.
            Return Me._lbl_RunningChanges_CustomerAssociation_InfoNone
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Info
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Info As Text
        Get
            Return Me._lbl_RunningChanges_CustomerAssociation_Info
        End Get
        Set(value As Text)
            ' Overwrites only this Info caption. The Agent region has no plain Info property, so
            ' there is no counterpart to keep in step.
            Me._lbl_RunningChanges_CustomerAssociation_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Weitere Info
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Weitere Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_InfoMore As Text
        Get
            ' InfoMore exists in both regions under different names and fields. Changing the Agent
            ' wording leaves the Association wording as it was.
            Return Me._lbl_RunningChanges_CustomerAssociation_InfoMore
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_InfoMore = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für den Verband-Kunde
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Verband beim Kunde Voreinstellung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_CustomerAssociation As Text
        Get
            ' Returns the caption for the preset association. It corresponds to
            ' lbl_RunningChanges_CustomerAgent_CustomerAgent in the Agent region but shares no
            ' storage with it.
            Return Me._lbl_RunningChanges_CustomerAssociation_CustomerAssociation
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_CustomerAssociation = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für die Bearbeitungs-Art
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Art der Bearbeitung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_EditType As Text
        Get
            ' The EditType caption goes with the two association radio captions below. Only the
            ' Category string links them; nothing in this code binds the values together.
            Return Me._lbl_RunningChanges_CustomerAssociation_EditType
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_EditType = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für Kategorie - Info ohne Auswahl
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Verband-Info des Kunden nach Voreinstellung - Info ohne Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Category_InfoNone As Text
        Get
            ' Category_InfoNone mirrors the Agent property of the same suffix. Each region keeps
            ' its own copy, so translations have to be entered twice.
            Return Me._lbl_RunningChanges_CustomerAssociation_Category_InfoNone
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_Category_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für das Info
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Verband-Info des Kunden - Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Category_Info As Text
        Get
            ' Category_Info is returned as stored. Whether it or Category_InfoNone is shown is not
            ' decided here.
            Return Me._lbl_RunningChanges_CustomerAssociation_Category_Info
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_Category_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für die Kategorie - Bearbeitungs-Art
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie in der Verband-Info des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Category_EditType As Text
        Get
            ' According to its Description, this caption covers category editing within the
            ' association info. It is separate from the plain EditType field.
            Return Me._lbl_RunningChanges_CustomerAssociation_Category_EditType
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_Category_EditType = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für Standard-Verband kennzeichnen - Info ohne Auswahl
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Verband-Info des Kunden - Verband als Standard definieren - Info ohne Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Standard_InfoNone As Text
        Get
            ' Returns the no-selection caption for marking a standard association. A Nothing
            ' result simply means no value has been assigned yet.
            Return Me._lbl_RunningChanges_CustomerAssociation_Standard_InfoNone
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_Standard_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für Standard-Verband kennzeichnen - Info
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Verband-Info des Kunden - Verband als Standard definieren - Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_CustomerAssociation_Standard_Info As Text
        Get
            ' Standard_Info and Standard_InfoNone have no link in code. Both must be set for each
            ' case to show text.
            Return Me._lbl_RunningChanges_CustomerAssociation_Standard_Info
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_CustomerAssociation_Standard_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für Bearbeitungsart - hinzufügen
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Art der Bearbeitung - hinzufügen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_CustomerAssociation_EditTypeAdd As Text
        Get
            ' The add caption for associations is independent of the Agent region's add caption,
            ' even if both are meant to read the same.
            Return Me._rad_RunningChanges_CustomerAssociation_EditTypeAdd
        End Get
        Set(value As Text)
            Me._rad_RunningChanges_CustomerAssociation_EditTypeAdd = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für Bearbeitungsart - entfernen
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Beschriftung eines RadioButton für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Art der Bearbeitung - entfernen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_CustomerAssociation_EditTypeRemove As Text
        Get
            ' Returns the remove caption for associations; the getter has no side effects.
            Return Me._rad_RunningChanges_CustomerAssociation_EditTypeRemove
        End Get
        Set(value As Text)
            Me._rad_RunningChanges_CustomerAssociation_EditTypeRemove = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Kein Verband selektiert"
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Änderung des Verband beim Kunde nach Voreinstellung - Verband beim Kunde - Noch keine Auswahl getroffen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerAssociation_NoCustomerAssociation As String
        Get
            ' Unlike the other messages, this property's summary mentions no placeholder. Its
            ' Description still names #return#, so a template may contain it and the getter
            ' returns it unreplaced.
            Return Me._msg_RunningChanges_CustomerAssociation_NoCustomerAssociation
        End Get
        Set(value As String)
            Me._msg_RunningChanges_CustomerAssociation_NoCustomerAssociation = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Kategorie unter Kunden-Verbandinfo"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Start - Kategorie unter Kunden-Verbandinfo' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerAssociation_Category_Start As String
        Get
            ' Returns the category-start template as stored. The #return# marker stays in the text
            ' until something outside this getter replaces it.
            Return Me._msg_RunningChanges_CustomerAssociation_Category_Start
        End Get
        Set(value As String)
            Me._msg_RunningChanges_CustomerAssociation_Category_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Verband als Standard kennzeichnen"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("RunningChanges_CustomerAssociation"), Description("Hier geben Sie die Nachricht für 'Änderung fortlaufend - Start - Kunden-Verbandinfo - Verband als Standard definieren' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_CustomerAssociation_Standard_Start As String
        Get
            ' Returns the standard-start template. An empty string and Nothing pass through
            ' unchanged, and each reaches the caller as it was stored.
            Return Me._msg_RunningChanges_CustomerAssociation_Standard_Start
        End Get
        Set(value As String)
            ' Last member of the Association region. The Transfer region below follows the same
            ' pattern and adds templates with three placeholders.
            Me._msg_RunningChanges_CustomerAssociation_Standard_Start = value
        End Set
    End Property

#End Region 'RunningChanges_CustomerAssociation

#Region "Transfer"

    ''' <summary>
    ''' Transfer - Überschrift
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Transfer - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Transfer_Constant_Headline As Text
        Get
            ' The constant and workflow transfer headlines use two separate fields. Giving one a
            ' new caption leaves the other untouched.
            Return Me._lbl_Transfer_Constant_Headline
        End Get
        Set(value As Text)
            Me._lbl_Transfer_Constant_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Überschrift
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Transfer - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Transfer_Workflow_Headline As Text
        Get
            ' Returns the workflow transfer headline. Its Category is Transfer, so it is grouped
            ' with the transfer messages, not with the workflow entries of other categories.
            Return Me._lbl_Transfer_Workflow_Headline
        End Get
        Set(value As Text)
            Me._lbl_Transfer_Workflow_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftungen für Menü
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Beschriftung für das Menü 'Datensatz transferieren' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Transfer_Start As Menu
        Get
            ' This is the only property here typed Menu rather than Text or String. It still uses
            ' Content serialization, so the designer writes out the members of the returned Menu
            ' object.
            Return Me._mnu_Transfer_Start
        End Get
        Set(value As Menu)
            ' Stores the Menu object without inspecting it; a Nothing menu is accepted like any
            ' other value.
            Me._mnu_Transfer_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Konstante - Transfer nicht möglich"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Nachricht für 'Konstanten - Transfer - nicht möglich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Transfer_Constant_NoType As String
        Get
            ' Returns the template for the case where a transfer is not possible. The getter never
            ' chooses between this and the other Transfer messages; that choice lies with the
            ' caller.
            Return Me._msg_Transfer_Constant_NoType
        End Get
        Set(value As String)
            Me._msg_Transfer_Constant_NoType = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Fehler eingetreten"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Nachricht für 'Konstanten - Transfer - Fehler eingetreten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Transfer_Constant_Error As String
        Get
            ' Returns only the stored error template. No exception text or detail is added here,
            ' so any such detail must be appended by the code that shows the message.
            Return Me._msg_Transfer_Constant_Error
        End Get
        Set(value As String)
            Me._msg_Transfer_Constant_Error = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Bearbeitung ausgeführt"
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Nachricht für 'Konstanten - Transfer - Bearbeitung ausgeführt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Transfer_Constant_Ok As String
        Get
            ' Returns the success template. Like the other messages, it keeps any #return# markers
            ' as they were entered.
            Return Me._msg_Transfer_Constant_Ok
        End Get
        Set(value As String)
            Me._msg_Transfer_Constant_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Info"
    ''' Platzhalter #return# - für Umbruch | #KonstantenArt# - für Art der Konstante | #MatchcodeOut# - für Matchcode der zu transferierenden Konstante
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Nachricht für 'Konstanten - Transfer - Info' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #KonstantenArt# - für Art der Konstante | #MatchcodeOut# - für Matchcode der zu transferierenden Konstante"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Transfer_Constant_Info As String
        Get
            ' The getter does no substitution. A template such as "#KonstantenArt# #MatchcodeOut#"
            ' comes back with both markers still in place, and #return# likewise stays literal
            ' until the displaying code replaces it.
            Return Me._msg_Transfer_Constant_Info
        End Get
        Set(value As String)
            ' No check is made that the three documented placeholders appear. A template missing
            ' #MatchcodeOut# is stored just as readily as a complete one.
            Me._msg_Transfer_Constant_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Info - Kennung der zu transferierenden Konstante nicht vorhanden"
    ''' Platzhalter #return# - für Umbruch | #KonstantenArt# - für Art der Konstante | #MatchcodeOut# - für Matchcode der zu transferierenden Konstante
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Nachricht für 'Konstanten - Transfer - Info - Kennung der zu transferierenden Konstante nicht vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #KonstantenArt# - für Art der Konstante | #MatchcodeOut# - für Matchcode der zu transferierenden Konstante"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Transfer_Constant_InfoIdentifierFail As String
        Get
            ' Lists the same three placeholders as the Info message. Since each template is stored
            ' separately, the two can use the markers in different orders or leave some out.
            Return Me._msg_Transfer_Constant_InfoIdentifierFail
        End Get
        Set(value As String)
            Me._msg_Transfer_Constant_InfoIdentifierFail = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für "Keine Selektion getroffen"
    ''' Platzhalter #return# - für Umbruch | #KonstantenArt# - für Art der Konstante | #MatchcodeOut# - für Matchcode der zu transferierenden Konstante
    ''' </summary>
    <CategoryAttribute("Transfer"), Description("Hier geben Sie die Nachricht für 'Konstanten - Transfer - Keine Selektion getroffen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #KonstantenArt# - für Art der Konstante | #MatchcodeOut# - für Matchcode der zu transferierenden Konstante"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Transfer_Constant_NoSelection As String
        Get
            ' Returns the no-selection template for constant transfers. It is separate from the
            ' no-selection messages of the Agent and Association regions.
            Return Me._msg_Transfer_Constant_NoSelection
        End Get
        Set(value As String)
            ' Final setter in the class, and like the rest a single assignment with no further
            ' effect.
            Me._msg_Transfer_Constant_NoSelection = value
        End Set
    End Property

#End Region 'Transfer

End Class
