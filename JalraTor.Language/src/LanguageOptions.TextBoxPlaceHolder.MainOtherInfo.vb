' Holds the user-editable captions and tooltips for placeholder text boxes as public, overridable
' properties of the LanguageOptions partial class. Every property here carries the
' TextBoxPlaceHolder category, so a property grid groups them together, and the German Description
' text appears as the help line for the selected entry. There are two kinds of property: String
' properties whose accessors read and write a matching field with a _Private suffix, and
' auto-implemented properties of type Text marked for content serialization. No member here
' transforms, validates or defaults a value, so whatever is assigned is exactly what a caller
' reads back.
Imports System.ComponentModel
Imports CSDB
Imports CSDB.DbRoutines
Imports CSLanguage
Imports CSLanguage.MultiLanguageModel
Imports System.Drawing.Design

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "TextBoxPlaceHolder"

    ''' <summary>
    ''' Starts the String pairs. Each customer field has a _1Normal property and a _3ToolTipNormal
    ''' property, and both share this category. The getter passes the field through unchanged, so
    ''' Nothing, an empty string or untrimmed text all reach the caller exactly as stored.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Tour-Sortierung' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_TourSort_1Normal As String
        Get
            ' Reads the backing field with no fallback. If the field holds Nothing, the caller
            ' gets Nothing, not an empty string.
            Return Text_TextBoxPlaceHolder_Customer_TourSort_1Normal_Private
        End Get
        Set(value As String)
            ' Assigns with no check and raises no change event. A control already showing the old
            ' caption is not refreshed by this setter alone.
            Text_TextBoxPlaceHolder_Customer_TourSort_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip half of the TourSort pair. It has its own backing field, so setting the _1Normal
    ''' property above leaves this value unchanged, and the reverse also holds.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Tour-Sortierung' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_TourSort_3ToolTipNormal As String
        Get
            ' Returns the tooltip field as stored. An empty value yields an empty tooltip string
            ' rather than the caption text.
            Return Text_TextBoxPlaceHolder_Customer_TourSort_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_TourSort_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Contact-info pair, following the same pattern. Both accessors are Overridable, so a derived
    ''' language class can replace them without changing the backing fields.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
    Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kontakt-Info' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_ContactInfo_1Normal As String
        Get
            ' Direct read of the contact-info caption field, with no substitution.
            Return Text_TextBoxPlaceHolder_Customer_ContactInfo_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_ContactInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip counterpart of the contact-info caption, stored independently of it.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kontakt-Info' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_ContactInfo_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_ContactInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_ContactInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Contact-frequency pair. The getter and setter map one to one onto a single field, so reading
    ''' right after a write returns the same reference.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
    Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kontakt-Rythmus' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_ContactFrequency_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_ContactFrequency_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_ContactFrequency_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip counterpart for the contact-frequency field. It is kept in its own _Private field.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kontakt-Rythmus' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_ContactFrequency_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_ContactFrequency_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_ContactFrequency_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' First of the Text-typed properties. Being auto-implemented, it gets a compiler-generated
    ''' backing field, and this declaration gives it no initializer.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' members of the Text object instead of assigning a whole new instance. As a result, edits
    ''' made inside the object through the property grid are the ones that get persisted.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Sonstige Info 1' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_OtherInfo1 As Text

    ''' <summary>
    ''' Second of the three customer free-info captions. It has the same attributes as the first, so
    ''' the designer persists it the same way.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Sonstige Info 2' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_OtherInfo2 As Text

    ''' <summary>
    ''' Third customer free-info caption. The trio has no shared storage, so each number must be set
    ''' on its own property.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Sonstige Info 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_OtherInfo3 As Text

    ''' <summary>
    ''' Distance pair, returning to the String pattern backed by a _Private field rather than a Text
    ''' object.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Entfernung' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_Distance_1Normal As String
        Get
            ' Passes the distance caption field through unchanged.
            Return Text_TextBoxPlaceHolder_Customer_Distance_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Distance_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the distance field. It is independent of the caption above.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Entfernung' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_Distance_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Distance_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Distance_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Sales-area pair, following the same String pattern with an explicit getter and setter.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
    Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Verkaufsfläche' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_SalesArea_1Normal As String
        Get
            ' Returns the sales-area caption exactly as last assigned.
            Return Text_TextBoxPlaceHolder_Customer_SalesArea_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_SalesArea_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the sales-area field, held in a separate field from its caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
    Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Verkaufsfläche' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_SalesArea_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_SalesArea_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_SalesArea_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Trading-area pair. It is the last of the String properties in this region; the remaining
    ''' entries are Text auto-properties.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
    Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Einzugsgebiet' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_TradingArea_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_TradingArea_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the trading-area caption as given, and Nothing is accepted.
            Text_TextBoxPlaceHolder_Customer_TradingArea_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the trading-area field. It is independent of the caption stored above.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Einzugsgebiet' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_Customer_TradingArea_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_TradingArea_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_TradingArea_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the distributor free-info trio. It has the same Text type and content-serialization
    ''' rule as the customer trio, but separate properties, so the distributor and customer captions
    ''' never share a value.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Lieferant - Sonstige Info 1' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Distributor_OtherInfo1 As Text

    ''' <summary>
    ''' Second distributor free-info caption, persisted through its object's members.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Lieferant - Sonstige Info 2' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Distributor_OtherInfo2 As Text

    ''' <summary>
    ''' Third distributor free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Lieferant - Sonstige Info 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Distributor_OtherInfo3 As Text

    ''' <summary>
    ''' Agent free-info trio, another independent set of three Text properties.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
  Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Vertreter - Sonstige Info 1' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Agent_OtherInfo1 As Text

    ''' <summary>
    ''' Second agent free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Vertreter - Sonstige Info 2' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Agent_OtherInfo2 As Text

    ''' <summary>
    ''' Third agent free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Vertreter - Sonstige Info 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Agent_OtherInfo3 As Text

    ''' <summary>
    ''' Association free-info trio. It follows the same per-entity layout of three Text properties.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
  Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Verband - Sonstige Info 1' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Association_OtherInfo1 As Text

    ''' <summary>
    ''' Second association free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Verband - Sonstige Info 2' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Association_OtherInfo2 As Text

    ''' <summary>
    ''' Third association free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Verband - Sonstige Info 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Association_OtherInfo3 As Text

    ''' <summary>
    ''' Object free-info trio, with the same content serialization as the other trios.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Objekt - Sonstige Info 1' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Object_OtherInfo1 As Text

    ''' <summary>
    ''' Second object free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Objekt - Sonstige Info 2' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Object_OtherInfo2 As Text

    ''' <summary>
    ''' Third object free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Objekt - Sonstige Info 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Object_OtherInfo3 As Text

    ''' <summary>
    ''' User free-info trio. It is the last of the per-entity OtherInfo sets.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Mitarbeiter - Sonstige Info 1' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_User_OtherInfo1 As Text

    ''' <summary>
    ''' Second user free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Mitarbeiter - Sonstige Info 2' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_User_OtherInfo2 As Text

    ''' <summary>
    ''' Third user free-info caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Mitarbeiter - Sonstige Info 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_User_OtherInfo3 As Text

    ''' <summary>
    ''' Starts the customer distributor-info block. These Text properties label fields inside that
    ''' block and are separate from the top-level Distributor_OtherInfo properties, so changing one
    ''' does not affect the other.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - Lieferant' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_Distributor As Text

    ''' <summary>
    ''' Customer-type caption within the distributor-info block.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - Kunden-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerType As Text

    ''' <summary>
    ''' Customer-number caption within the distributor-info block. It is distinct from the
    ''' association-info customer number property further down.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
  Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - Kundennummer' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerNumber As Text

    ''' <summary>
    ''' First free-info caption inside the distributor-info block. It is not shared with
    ''' Customer_OtherInfo1.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - Sonstige Info 1' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo1 As Text

    ''' <summary>
    ''' Second free-info caption inside the distributor-info block.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - Sonstigen Info 2' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo2 As Text

    ''' <summary>
    ''' Third free-info caption inside the distributor-info block.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - Sonstigen Info 3' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo3 As Text

    ''' <summary>
    ''' First of the four Hv* captions in the distributor-info block. Each is a separate Text
    ''' property with content serialization, so all four are stored and edited independently.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - HV-Auftragsumme Vorjahr' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumVj As Text

    ''' <summary>
    ''' Second Hv* caption, for the current-year counterpart of the one above.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - HV-Auftragsumme Laufendes Jahr' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumLfd As Text

    ''' <summary>
    ''' Third Hv* caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - HV-Rechnungsumme Vorjahr' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumVj As Text

    ''' <summary>
    ''' Fourth Hv* caption, pairing with the one above as its current-year counterpart.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
   Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Lieferantinfo-Block - HV-Rechnungsumme Laufendes Jahr' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumLfd As Text

    ''' <summary>
    ''' MainId caption. It is the only entry in this region not tied to a customer, distributor,
    ''' agent, association, object or user block.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
  Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Haupt-Id' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_MainId As Text

    ''' <summary>
    ''' Starts the customer association-info block. It has the same attribute set as the other Text
    ''' captions, so the designer persists the members of the Text object.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
  Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Verbandinfo-Block - Verband' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_AssociationInfo_Association As Text

    ''' <summary>
    ''' Customer-number caption inside the association-info block. It is kept apart from the
    ''' distributor-info customer number, so the two blocks can carry different wording.
    ''' </summary>
    <Category("TextBoxPlaceHolder"),
  Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Verbandinfo-Block - Kundennummer' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Customer_AssociationInfo_CustomerNumber As Text

#End Region 'TextBoxPlaceHolder

End Class
