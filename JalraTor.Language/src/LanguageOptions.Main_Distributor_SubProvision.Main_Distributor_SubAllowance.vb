' Stores the display texts for a main supplier's discount-scale list columns and messages, and for
' its commission-scale form, with one overridable property per text. Each getter returns its
' underscore-prefixed field and each setter overwrites it, so the properties share no state and
' can be read or written in any order. Three attributes on every property serve design-time tools:
' Category groups the entry in a property grid, Description supplies its help text, and
' DesignerSerializationVisibility.Content makes the designer serializer write out the value's
' contents. Column captions and messages are String, labels and text boxes use Text, and the
' single button uses TextType.
Imports JalraTor.Language.ConstantsStringClassLanguage

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan



#Region "Article_Inventory"


    ''' <summary>
    ''' Caption for the list-view column that shows the lower bound ("ab", meaning "from") of
    ''' discount step 6. It pairs with Scale6_Value below, which captions that step's discount. The
    ''' Category string must match the other entries exactly, character for character, for the
    ''' property grid to list them under one Article_Inventory heading; a spelling variant would
    ''' open a separate group.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 6 ab' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale6_Scale() As String
        Get
            ' Returns the stored String unchanged. No default or fallback text is substituted, so
            ' whatever was last assigned, Nothing included, is what the caller gets.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale6_Scale
        End Get
        Set(ByVal Value As String)
            ' A plain assignment with no validation, trimming or change notification. Code that
            ' read the old caption earlier has to read the property again to see the new one.
            _lsv_clm_Main_Distributor_SubAllowance_Scale6_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the discount ("Rabatt") column of step 6. It is kept separate from the
    ''' Scale6_Scale threshold caption, so changing one header leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 6 Rabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale6_Value() As String
        Get
            ' Being Overridable, this getter can be replaced in a derived class. A property grid
            ' then shows the override's result, not this field.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale6_Value
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale6_Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Step 7 follows the same naming: the _Scale suffix captions the threshold column and the
    ''' _Value suffix captions the discount column. Steps 6 to 10 in this region all follow that
    ''' split.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 7 ab' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale7_Scale() As String
        Get
            ' Nothing here ties step 7's caption to step 6's. Each step is stored and returned on
            ' its own.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale7_Scale
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale7_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Discount column caption for step 7, the partner of Scale7_Scale.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 7 Rabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale7_Value() As String
        Get
            ' The raw stored String, returned with no formatting.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale7_Value
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale7_Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Threshold column caption for step 8. Its Description differs from step 7's only in the step
    ''' number, so in the grid's help pane the number is the only visible difference.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 8 ab' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale8_Scale() As String
        Get
            ' Returns this step's own field. The getters do not share fields, so copying one
            ' step's code means renaming every field reference in it.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale8_Scale
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale8_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Discount column caption for step 8.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 8 Rabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale8_Value() As String
        Get
            ' Returns the step 8 discount caption as last assigned.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale8_Value
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale8_Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Threshold column caption for step 9.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9 ab' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale9_Scale() As String
        Get
            ' Each step keeps its own field, so a wrong field name in a copied getter would
            ' quietly show another step's caption.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale9_Scale
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale9_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Discount column caption for step 9.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9 Rabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale9_Value() As String
        Get
            ' Returns the step 9 discount caption.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale9_Value
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale9_Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Threshold column caption for step 10, the highest step in this region.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10 ab' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale10_Scale() As String
        Get
            ' Returns the stored step 10 threshold caption.
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale10_Scale
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_Distributor_SubAllowance_Scale10_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Discount column caption for step 10, and the last property in the Article_Inventory
    ''' category.
    ''' </summary>
    <System.ComponentModel.Category("Article_Inventory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10 Rabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale10_Value() As String
        Get
            Return _lsv_clm_Main_Distributor_SubAllowance_Scale10_Value
        End Get
        Set(ByVal Value As String)
            ' The assignment is the setter's only effect. Nothing is raised or logged when the
            ' caption changes.
            _lsv_clm_Main_Distributor_SubAllowance_Scale10_Value = Value
        End Set
    End Property
#End Region

#Region "Main_Distributor_SubAllowance"


    ''' <summary>
    ''' Message template shown when a discount-scale entry is to be deleted. The Description joins
    ''' two string constants with vbNewLine and a line continuation; this is allowed because
    ''' attribute arguments must be constant expressions, and vbNewLine is a constant. The help text
    ''' names #return# as the line-break token.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Rabatt-Staffel - Löschen' ein." & vbNewLine & _
      "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubAllowance_Delete() As String
        Get
            ' Returns the template exactly as stored, with any #return# token still in it. Nothing
            ' in this property replaces placeholders.
            Return _msg_Main_Distributor_SubAllowance_Delete
        End Get
        Set(ByVal Value As String)
            ' Stores the text exactly as typed, so placeholder tokens keep the spelling and case
            ' that were entered.
            _msg_Main_Distributor_SubAllowance_Delete = Value
        End Set
    End Property

    ''' <summary>
    ''' Message template for a discount-scale record that was already deleted. Besides #return#, the
    ''' Description lists #Zeit# for the deletion date and time and #Benutzer# for the user who
    ''' deleted the record. A translated text should keep those tokens spelled exactly as listed.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Rabatt-Staffel - Bereits Gelöscht' ein." & vbNewLine & _
      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubAllowance_Killed() As String
        Get
            ' The token text comes back unexpanded. The getter has no access to a time or a user
            ' name.
            Return _msg_Main_Distributor_SubAllowance_Killed
        End Get
        Set(ByVal Value As String)
            ' There is no check that the required tokens are present. A template without #Zeit# or
            ' #Benutzer# is stored just the same.
            _msg_Main_Distributor_SubAllowance_Killed = Value
        End Set
    End Property

    ''' <summary>
    ''' Message template for an invalid price-category choice on the discount scale. Its Description
    ''' lists only the #return# token.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Rabatt-Staffel - Ungültige Auswahl der Preis-Kategorie' ein." & vbNewLine & _
      "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubAllowance_InvalidPriceCategorySelection() As String
        Get
            ' Returns the price-category message template as stored.
            Return _msg_Main_Distributor_SubAllowance_InvalidPriceCategorySelection
        End Get
        Set(ByVal Value As String)
            _msg_Main_Distributor_SubAllowance_InvalidPriceCategorySelection = Value
        End Set
    End Property

    ''' <summary>
    ''' Message template for an invalid choice of document attribute ("Beleg-Merkmal") on the
    ''' discount scale. Like the other messages, it is a plain String that can contain #return#.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Rabatt-Staffel - Ungültige Auswahl des Beleg-Merkmals' ein." & vbNewLine & _
      "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubAllowance_InvalidDocumentNoteSelection() As String
        Get
            ' Returns the document-attribute message template unchanged.
            Return _msg_Main_Distributor_SubAllowance_InvalidDocumentNoteSelection
        End Get
        Set(ByVal Value As String)
            _msg_Main_Distributor_SubAllowance_InvalidDocumentNoteSelection = Value
        End Set
    End Property
#End Region

#Region "Main_Distributor_SubProvision"


    ''' <summary>
    ''' Caption for the button that opens the commission scale. It is the only property here typed
    ''' TextType. With Content serialization, the designer writes the members of the assigned value
    ''' rather than code that creates a new instance.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant - Provision-Staffel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Distributor_SubProvision() As TextType
        Get
            ' Returns whatever TextType value was last assigned. No empty value is built on
            ' demand.
            Return _btn_Main_Distributor_SubProvision
        End Get
        Set(ByVal Value As TextType)
            ' Any TextType value, Nothing included, is accepted and stored.
            _btn_Main_Distributor_SubProvision = Value
        End Set
    End Property

    ''' <summary>
    ''' Headline label for the commission-scale view. From here on, labels and text boxes use Text
    ''' instead of String.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Headline() As Text
        Get
            ' Returns the stored Text value for the headline.
            Return _lbl_Main_Distributor_SubProvision_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Its Description is identical to that of lbl_Main_Distributor_SubProvision_Headline, so the
    ''' property grid's help pane shows the same sentence for both. Only the property name tells
    ''' this register headline apart.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Register_Headline() As Text
        Get
            ' Returns the register headline. It is separate from the main headline, so the two can
            ' carry different texts.
            Return _lbl_Main_Distributor_SubProvision_Register_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Register_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Label for the price-category field. Its input counterpart is
    ''' txt_Main_Distributor_SubProvision_PriceCategory further down.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Preiskategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_PriceCategory() As Text
        Get
            ' Returns the price-category label text.
            Return _lbl_Main_Distributor_SubProvision_PriceCategory
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_PriceCategory = Value
        End Set
    End Property

    ''' <summary>
    ''' Label for the document-attribute field. It pairs with
    ''' txt_Main_Distributor_SubProvision_DocumentNote.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Beleg-Merkmal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_DocumentNote() As Text
        Get
            ' Returns the document-attribute label text.
            Return _lbl_Main_Distributor_SubProvision_DocumentNote
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_DocumentNote = Value
        End Set
    End Property

    ''' <summary>
    ''' Label for the scale type ("Staffel-Art"). Among the properties here it has no matching txt_
    ''' entry.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_ScaleType() As Text
        Get
            ' Returns the scale-type label text.
            Return _lbl_Main_Distributor_SubProvision_ScaleType
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_ScaleType = Value
        End Set
    End Property

    ''' <summary>
    ''' Label for a commission entered without a scale ("Provision ohne Staffel"). It pairs with
    ''' txt_Main_Distributor_SubProvision_Value.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Provision ohne Staffel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Value() As Text
        Get
            ' Returns the label for the flat commission value.
            Return _lbl_Main_Distributor_SubProvision_Value
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Column headline placed above the scale thresholds. It pairs with the commission headline
    ''' that follows.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_ScaleScale_Headline() As Text
        Get
            ' Returns the threshold column headline.
            Return _lbl_Main_Distributor_SubProvision_ScaleScale_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_ScaleScale_Headline = Value
        End Set
    End Property
    ''' <summary>
    ''' Column headline placed above the commission amounts of the scale rows.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Provision - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_ScaleProvision_Headline() As Text
        Get
            ' Returns the commission column headline.
            Return _lbl_Main_Distributor_SubProvision_ScaleProvision_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_ScaleProvision_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 1. Steps 1 to 10 each have one label, and steps 1 to 6 also
    ''' have a txt_..._Scale text box below.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale1() As Text
        Get
            ' Returns the step 1 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale1
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 2.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale2() As Text
        Get
            ' Returns the step 2 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale2
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 3.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale3() As Text
        Get
            ' Returns the step 3 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale3
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale3 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 4.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale4() As Text
        Get
            ' Returns the step 4 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale4
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale4 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 5.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale5() As Text
        Get
            ' Returns the step 5 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale5
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale5 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 6, the last step that has a matching txt_ property in this
    ''' region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 6' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale6() As Text
        Get
            ' Returns the step 6 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale6
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale6 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 7. The numbering continues the same pattern up to step 10.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 7' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale7() As Text
        Get
            ' Returns the step 7 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale7
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale7 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 8.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 8' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale8() As Text
        Get
            ' Returns the step 8 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale8
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale8 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 9.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 9' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale9() As Text
        Get
            ' Returns the step 9 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale9
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale9 = Value
        End Set
    End Property

    ''' <summary>
    ''' Row label for commission step 10, the highest step labelled here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provision-Staffel - Staffel 10' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubProvision_Scale10() As Text
        Get
            ' Returns the step 10 row label.
            Return _lbl_Main_Distributor_SubProvision_Scale10
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_Distributor_SubProvision_Scale10 = Value
        End Set
    End Property
    ''' <summary>
    ''' Text for the price-category input box. It is stored apart from the label at
    ''' lbl_Main_Distributor_SubProvision_PriceCategory, so label and box can differ.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Preiskategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_PriceCategory() As Text
        Get
            ' Returns the price-category text box value as stored.
            Return _txt_Main_Distributor_SubProvision_PriceCategory
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_PriceCategory = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the document-attribute input box, paired with its label above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Beleg-Merkmal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_DocumentNote() As Text
        Get
            ' Returns the document-attribute text box value.
            Return _txt_Main_Distributor_SubProvision_DocumentNote
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_DocumentNote = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the flat-commission input box, the partner of
    ''' lbl_Main_Distributor_SubProvision_Value.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Provision ohne Staffel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Value() As Text
        Get
            ' Returns the flat-commission text box value.
            Return _txt_Main_Distributor_SubProvision_Value
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the threshold box of commission step 1. The _Scale suffix matches the threshold
    ''' naming of the discount columns.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale1_Scale() As Text
        Get
            ' Returns the step 1 threshold box text.
            Return _txt_Main_Distributor_SubProvision_Scale1_Scale
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_Scale1_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the threshold box of commission step 2.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale2_Scale() As Text
        Get
            ' Returns the step 2 threshold box text.
            Return _txt_Main_Distributor_SubProvision_Scale2_Scale
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_Scale2_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the threshold box of commission step 3.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale3_Scale() As Text
        Get
            ' Returns the step 3 threshold box text.
            Return _txt_Main_Distributor_SubProvision_Scale3_Scale
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_Scale3_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the threshold box of commission step 4.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale4_Scale() As Text
        Get
            ' Returns the step 4 threshold box text.
            Return _txt_Main_Distributor_SubProvision_Scale4_Scale
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_Scale4_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the threshold box of commission step 5.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale5_Scale() As Text
        Get
            ' Returns the step 5 threshold box text.
            Return _txt_Main_Distributor_SubProvision_Scale5_Scale
        End Get
        Set(ByVal Value As Text)
            _txt_Main_Distributor_SubProvision_Scale5_Scale = Value
        End Set
    End Property

    ''' <summary>
    ''' Text for the threshold box of commission step 6, the last txt_ property in this region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 6' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale6_Scale() As Text
        Get
            ' Returns the step 6 threshold box text as last assigned.
            Return _txt_Main_Distributor_SubProvision_Scale6_Scale
        End Get
        Set(ByVal Value As Text)
            ' A plain assignment like every other setter here, with no effect beyond this one
            ' field.
            _txt_Main_Distributor_SubProvision_Scale6_Scale = Value
        End Set
    End Property

#End Region


End Class
