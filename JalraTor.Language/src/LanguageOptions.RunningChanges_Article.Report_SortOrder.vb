Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Every entry in this part follows one pattern. Category sets the group in the property
    ''' editor, and Description is the German help text shown there. For Text properties,
    ''' DesignerSerializationVisibility.Content makes the designer serialize the contents of the
    ''' returned object rather than the reference to it.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Zuschlagfähig - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_AllowedForAddition_Headline As Text
        Get
            ' The getter returns the backing field directly, with no fallback or lookup, so the
            ' caption read here is whatever that field last held. None of the properties in this
            ' part carries an Implements clause, so none of them fulfils a member of
            ' iLanguage_KanBan through this part.
            Return _lbl_RunningChanges_Article_AllowedForAddition_Headline
        End Get
        Set(value As Text)
            ' No check is made on the value. Nothing is stored and is returned by the getter as it
            ' is.
            _lbl_RunningChanges_Article_AllowedForAddition_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This entry has no summary of its own, so its three attributes carry all its metadata. The
    ''' editor groups on the exact string "RunningChanges_Article", so a misspelt category here
    ''' would open a separate group holding only this entry.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Skontofähig - Skontofähig' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_AllowedForAddition As Text
        Get
            ' The property is Overridable, so a derived class may replace this getter. Callers
            ' that hold a LanguageOptions reference then reach the override rather than this
            ' field.
            Return _lbl_RunningChanges_Article_AllowedForAddition
        End Get
        Set(value As Text)
            ' The assignment replaces whatever Text the field held before. After this line, that
            ' earlier value can no longer be reached through the property.
            _lbl_RunningChanges_Article_AllowedForAddition = value
        End Set
    End Property


    ''' <summary>
    ''' This headline opens the price section. The captions Price_Step, Price_StepPercent and
    ''' Price_StepSum, and the two rad_ entries further down, name the fields inside that section.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Preise - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_Price_Headline As Text
        Get
            ' Like every getter in this part, this one has no side effects, so it can be read any
            ' number of times and in any order with the same result.
            Return _lbl_RunningChanges_Article_Price_Headline
        End Get
        Set(value As Text)
            ' Nothing ties this field to the other price captions. Changing the headline leaves
            ' Price_Step, StepPercent and StepSum exactly as they were.
            _lbl_RunningChanges_Article_Price_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the change value itself. The percent and sum labels that follow name
    ''' the two ways the value can be read.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Preise - Veränderung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_Price_Step As Text
        Get
            ' Returns the caption for the change value with no formatting. Any percent sign or
            ' currency symbol belongs in the StepPercent or StepSum captions, not here.
            Return _lbl_RunningChanges_Article_Price_Step
        End Get
        Set(value As Text)
            ' A derived class that overrides only the getter would still store through this
            ' setter. The two accessors are overridden as a pair, so keep them in step.
            _lbl_RunningChanges_Article_Price_Step = value
        End Set
    End Property


    ''' <summary>
    ''' This label goes with the percentage radio button. The description marks the change as
    ''' "(Prozent)", while the StepSum label below marks it as "(Summe)".
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Preise - Veränderung um (Prozent)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_Price_StepPercent As Text
        Get
            ' The percent label and rad_RunningChanges_Article_Price_StepPercent are separate
            ' properties. Each must be given its own translation, and setting one does not fill
            ' the other.
            Return _lbl_RunningChanges_Article_Price_StepPercent
        End Get
        Set(value As Text)
            ' The stored value replaces only the percent caption. The sum caption keeps its own
            ' field and stays as it was.
            _lbl_RunningChanges_Article_Price_StepPercent = value
        End Set
    End Property


    ''' <summary>
    ''' This is the sum counterpart of the percent label above. Both are filed under
    ''' "RunningChanges_Article", whereas the matching radio-button captions sit under
    ''' "RunningChanges".
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Preise - Veränderung um (Summe)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_Price_StepSum As Text
        Get
            ' The getter returns the stored Text as is, so the sum caption never changes unless
            ' the setter or its field is written.
            Return _lbl_RunningChanges_Article_Price_StepSum
        End Get
        Set(value As Text)
            ' The setter stores whatever it is given, including Nothing. Anything that shows this
            ' caption gets that value back unchanged from the getter.
            _lbl_RunningChanges_Article_Price_StepSum = value
        End Set
    End Property


    ''' <summary>
    ''' Names ending in _Headline caption the heading of a section. The same name without the suffix
    ''' is the label of the field inside that section, as with SalesTax here and QuantityUnit below.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - MwSt.-Satz - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_SalesTax_Headline As Text
        Get
            ' Returns the tax-rate headline. The field label lbl_RunningChanges_Article_SalesTax
            ' just below is a separate field, so an empty headline does not blank the field label.
            Return _lbl_RunningChanges_Article_SalesTax_Headline
        End Get
        Set(value As Text)
            ' The stored value affects only the headline. The matching info text is
            ' msg_RunningChanges_Article_SalesTax_Info, a String rather than a Text.
            _lbl_RunningChanges_Article_SalesTax_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This is the field label inside the tax-rate section. Its description omits the word
    ''' "Überschrift" that marks the headline entry above.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - MwSt.-Satz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_SalesTax As Text
        Get
            ' The getter returns this field's Text with no fallback to the headline. If the label
            ' is unset, the headline is not used in its place.
            Return _lbl_RunningChanges_Article_SalesTax
        End Get
        Set(value As Text)
            ' Each headline and field pair is kept in two independent fields. Translating one of
            ' them never updates the other.
            _lbl_RunningChanges_Article_SalesTax = value
        End Set
    End Property


    ''' <summary>
    ''' This headline opens the quantity-unit section. It follows the same _Headline pattern that
    ''' the summary above SalesTax_Headline describes.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Mengeneinheit - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_QuantityUnit_Headline As Text
        Get
            ' Returns the quantity-unit headline exactly as stored.
            Return _lbl_RunningChanges_Article_QuantityUnit_Headline
        End Get
        Set(value As Text)
            ' Overwrites only the quantity-unit headline. The field label below and
            ' msg_RunningChanges_Article_QuantityUnit_Info each keep their own values.
            _lbl_RunningChanges_Article_QuantityUnit_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This is the field label inside the quantity-unit section. It has the same Category,
    ''' serialization and Overridable settings as the headline above it.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Mengeneinheit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_QuantityUnit As Text
        Get
            ' The getter has no side effects, so it can be read as often as needed.
            Return _lbl_RunningChanges_Article_QuantityUnit
        End Get
        Set(value As Text)
            ' No value is checked here. An empty or Nothing caption is stored just as a full one
            ' would be.
            _lbl_RunningChanges_Article_QuantityUnit = value
        End Set
    End Property


    ''' <summary>
    ''' Only a headline caption is defined here for the reorder level. The matching info message is
    ''' msg_RunningChanges_Article_ReorderLevel_Info.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Meldebestand - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_ReorderLevel_Headline As Text
        Get
            ' Returns the reorder-level headline. Because this group has no plain lbl_ field
            ' label, this headline is the only Text caption for the section.
            Return _lbl_RunningChanges_Article_ReorderLevel_Headline
        End Get
        Set(value As Text)
            ' Stores the reorder-level headline alone. The info text for this section is a String
            ' property kept in its own field.
            _lbl_RunningChanges_Article_ReorderLevel_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Only a headline caption is defined here for the preferential order size. The matching info
    ''' message is msg_RunningChanges_Article_PreferentialOrderSize_Info.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Bevorzugte Bestellmenge - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_PreferentialOrderSize_Headline As Text
        Get
            ' Returns the preferential-order-size headline. Like the reorder level, this section
            ' has only the headline and its info message.
            Return _lbl_RunningChanges_Article_PreferentialOrderSize_Headline
        End Get
        Set(value As Text)
            ' Assigning this value touches no other entry. The headline and
            ' msg_RunningChanges_Article_PreferentialOrderSize_Info are translated on their own.
            _lbl_RunningChanges_Article_PreferentialOrderSize_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This is the headline for copying prices onto the article variants. The checkbox
    ''' chk_RunningChanges_Article_Price_Variant is a separate entry, and per its description it
    ''' includes variants within the price change itself.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Preise zu Artikel-Varianten übertragen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_PriceToVariant_Headline As Text
        Get
            ' Returns the headline for the section on copying prices to variants. The matching
            ' message is msg_RunningChanges_Article_PriceToVariant_Info near the end of the
            ' message group.
            Return _lbl_RunningChanges_Article_PriceToVariant_Headline
        End Get
        Set(value As Text)
            ' Stores the headline only. The checkbox caption that follows has its own field and
            ' its own category.
            _lbl_RunningChanges_Article_PriceToVariant_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This checkbox caption is filed under the category "Article", not "RunningChanges_Article".
    ''' The property editor groups entries by the exact category string, so it shows this entry
    ''' apart from the other running-change captions.
    ''' </summary>
    <System.ComponentModel.Category("Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'System - Änderungen Fortlaufend - Artikel - Preise - Varianten mit einbeziehen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_RunningChanges_Article_Price_Variant As Text
        Get
            ' Because its category is "Article", this getter's value appears outside the
            ' RunningChanges_Article group in the property editor. It is still stored and returned
            ' the same way as the captions in that group.
            Return _chk_RunningChanges_Article_Price_Variant
        End Get
        Set(value As Text)
            ' The setter takes a Text just as the lbl_ captions do. The chk_ prefix changes only
            ' which control the caption is meant for, not how it is stored.
            _chk_RunningChanges_Article_Price_Variant = value
        End Set
    End Property


    ''' <summary>
    ''' This entry is filed under the category "RunningChanges". Together with
    ''' rad_RunningChanges_Article_Price_StepSum it captions the choice between changing the price
    ''' by a percentage and by a sum. This matches the labels
    ''' lbl_RunningChanges_Article_Price_StepPercent and lbl_RunningChanges_Article_Price_StepSum.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Änderungen Fortlaufend - Artikel - Preise - Prozentual' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_Article_Price_StepPercent As Text
        Get
            ' Returns the caption for the percentage radio button. Its field is distinct from the
            ' one behind lbl_RunningChanges_Article_Price_StepPercent, though both name the
            ' percentage choice.
            Return _rad_RunningChanges_Article_Price_StepPercent
        End Get
        Set(value As Text)
            ' Nothing here couples this caption to rad_RunningChanges_Article_Price_StepSum. Which
            ' radio button is checked is not held in this class.
            _rad_RunningChanges_Article_Price_StepPercent = value
        End Set
    End Property


    ''' <summary>
    ''' This is the sum counterpart of rad_RunningChanges_Article_Price_StepPercent, and it sits in
    ''' the same "RunningChanges" category.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'System - Änderungen Fortlaufend - Artikel - Preise - Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningChanges_Article_Price_StepSum As Text
        Get
            ' Returns the caption for the sum radio button as stored.
            Return _rad_RunningChanges_Article_Price_StepSum
        End Get
        Set(value As Text)
            ' The setter replaces the sum caption only. The percent radio caption and both
            ' StepPercent and StepSum labels keep their own values.
            _rad_RunningChanges_Article_Price_StepSum = value
        End Set
    End Property


    ''' <summary>
    ''' Messages are plain strings, unlike the Text captions above. The description lists the
    ''' placeholders a translator may use here: #return# for a line break and #ds# for the number of
    ''' marked records. Keep the tokens spelled exactly as shown in the description.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Skontofähig - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_AllowedForCashDiscount_Info As String
        Get
            ' Message getters return a String, not a Text. A caller that needs line breaks or the
            ' record count must itself act on the #return# and #ds# tokens in the returned string.
            Return _msg_RunningChanges_Article_AllowedForCashDiscount_Info
        End Get
        Set(value As String)
            ' The setter stores the string as given. A message without #ds# or #return# is
            ' accepted, and so is Nothing.
            _msg_RunningChanges_Article_AllowedForCashDiscount_Info = value
        End Set
    End Property


    ''' <summary>
    ''' vbCrLf is a constant, so it may be joined with "&amp;" inside an attribute argument. The
    ''' Description therefore shows as two lines in the editor's help: the message purpose first,
    ''' then the placeholder list.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Abschlagfähig - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_AllowedForReduction_Info As String
        Get
            ' Returns the message for the "Abschlagfähig" case, which is a separate property from
            ' the "Skontofähig" message above it and the "Zuschlagfähig" message below it.
            Return _msg_RunningChanges_Article_AllowedForReduction_Info
        End Get
        Set(value As String)
            ' The setter does not check that #ds# is present. A translation that leaves it out is
            ' stored as given, and no count appears wherever that string is shown.
            _msg_RunningChanges_Article_AllowedForReduction_Info = value
        End Set
    End Property


    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Zuschlagfähig - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_AllowedForAddition_Info As String
        Get
            ' Returns the message for the "Zuschlagfähig" case. It shares the placeholder rules of
            ' the other info messages in this group.
            Return _msg_RunningChanges_Article_AllowedForAddition_Info
        End Get
        Set(value As String)
            ' This setter stores only this message. The headline
            ' lbl_RunningChanges_Article_AllowedForAddition_Headline keeps its own Text field.
            _msg_RunningChanges_Article_AllowedForAddition_Info = value
        End Set
    End Property


    ''' <summary>
    ''' The same two placeholders, #return# and #ds#, are offered for the price message as for the
    ''' other info messages in this group.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Preise - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_Price_Info As String
        Get
            ' Per the placeholder list in the description, a stored message "#ds#
            ' Artikel#return#geändert" with three marked records stands for "3 Artikel", a line
            ' break, then "geändert". This getter returns the raw tokens, not that result.
            Return _msg_RunningChanges_Article_Price_Info
        End Get
        Set(value As String)
            ' The tokens must be spelled exactly as in the description, with both '#' characters.
            ' The setter stores misspelt tokens such as "#DS" unchanged.
            _msg_RunningChanges_Article_Price_Info = value
        End Set
    End Property


    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - MwSt.-Satz - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_SalesTax_Info As String
        Get
            ' Returns the tax-rate info message. Its field is separate from both SalesTax Text
            ' captions.
            Return _msg_RunningChanges_Article_SalesTax_Info
        End Get
        Set(value As String)
            ' A derived class can override this setter, for example to reject empty messages. This
            ' base setter itself stores every value it receives.
            _msg_RunningChanges_Article_SalesTax_Info = value
        End Set
    End Property


    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Mengeneinheit - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_QuantityUnit_Info As String
        Get
            ' Returns the quantity-unit info message unchanged.
            Return _msg_RunningChanges_Article_QuantityUnit_Info
        End Get
        Set(value As String)
            ' Stores the quantity-unit message. The property carries the same Category as the
            ' other messages, so the editor shows it among the RunningChanges_Article captions.
            _msg_RunningChanges_Article_QuantityUnit_Info = value
        End Set
    End Property


    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Meldebestand - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_ReorderLevel_Info As String
        Get
            ' Returns the reorder-level message. It pairs with
            ' lbl_RunningChanges_Article_ReorderLevel_Headline, as that entry's summary notes.
            Return _msg_RunningChanges_Article_ReorderLevel_Info
        End Get
        Set(value As String)
            ' The setter replaces only the reorder-level message. Edits to the headline do not
            ' reach it.
            _msg_RunningChanges_Article_ReorderLevel_Info = value
        End Set
    End Property


    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Bevorzugte Bestellmenge - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_PreferentialOrderSize_Info As String
        Get
            ' Returns the preferential-order-size message exactly as stored.
            Return _msg_RunningChanges_Article_PreferentialOrderSize_Info
        End Get
        Set(value As String)
            ' The setter stores the value with no trimming or token check. Spaces around a
            ' placeholder are kept as typed.
            _msg_RunningChanges_Article_PreferentialOrderSize_Info = value
        End Set
    End Property


    ''' <summary>
    ''' This message belongs with the PriceToVariant headline label. It takes the same #return# and
    ''' #ds# placeholders as the other info messages.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'System - Änderungen Fortlaufend - Artikel - Preise zu den Artikel-Varianten übertragen - Info' ein." & vbCrLf & "Platzhalter #return# - für Umbruch  |  #ds# für Anzahl der markierten Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningChanges_Article_PriceToVariant_Info As String
        Get
            ' Returns the message for copying prices to variants. Its description words the
            ' section as "zu den Artikel-Varianten", slightly different from the headline's
            ' description.
            Return _msg_RunningChanges_Article_PriceToVariant_Info
        End Get
        Set(value As String)
            ' The setter stores only this message. The PriceToVariant headline above is a separate
            ' field of type Text.
            _msg_RunningChanges_Article_PriceToVariant_Info = value
        End Set
    End Property


    ''' <summary>
    ''' The Report_SortOrder entries are plain strings used as combobox item texts. Each one stands
    ''' on its own here, so a new sort option needs its own property carrying the same three
    ''' attributes.
    ''' </summary>
    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Keine Sortierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_None As String
        Get
            ' Returns the combobox text for "no sorting". Unlike the captions above, these entries
            ' are plain Strings, so each one yields text directly.
            Return _cmbitm_Report_SortOrder_None
        End Get
        Set(value As String)
            ' Setting this text changes only the displayed item text. No sort key or ordering
            ' value is stored in this class alongside it.
            _cmbitm_Report_SortOrder_None = value
        End Set
    End Property


    ''' <summary>
    ''' Per its description, this option groups the report by the collective document number
    ''' ("Sammel-Belegnummer").
    ''' </summary>
    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Gruppierung über Sammel-Belegnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_CollectivBilling As String
        Get
            ' Returns the text for grouping by collective document number. The property name is
            ' used as it stands, so any binding or serialization refers to the spelling
            ' CollectivBilling.
            Return _cmbitm_Report_SortOrder_CollectivBilling
        End Get
        Set(value As String)
            ' Stores the collective-grouping item text. Neighbouring sort options are unaffected.
            _cmbitm_Report_SortOrder_CollectivBilling = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_Matchcode As String
        Get
            ' Returns the matchcode sort item text exactly as stored.
            Return _cmbitm_Report_SortOrder_Matchcode
        End Get
        Set(value As String)
            ' Like each Report_SortOrder setter, this one accepts Nothing or an empty string
            ' without complaint.
            _cmbitm_Report_SortOrder_Matchcode = value
        End Set
    End Property


    ''' <summary>
    ''' The visitor address company entries run Company1 to Company3, one for each company name line
    ''' of the visitor address.
    ''' </summary>
    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Firmenbezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_Company1 As String
        Get
            ' With the property grid's default categorized and alphabetical sort, Company1 to
            ' Company3 appear in numeric order because their names differ only in the final digit.
            Return _cmbitm_Report_SortOrder_VisitorAddress_Company1
        End Get
        Set(value As String)
            ' Stores the first company-line item text. Company2 and Company3 each have their own
            ' field.
            _cmbitm_Report_SortOrder_VisitorAddress_Company1 = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Firmenbezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_Company2 As String
        Get
            ' Returns the second company-line item text as stored.
            Return _cmbitm_Report_SortOrder_VisitorAddress_Company2
        End Get
        Set(value As String)
            ' The setter overwrites only the second company line. The Company1 and Company3 texts
            ' are untouched.
            _cmbitm_Report_SortOrder_VisitorAddress_Company2 = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Firmenbezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_Company3 As String
        Get
            ' Returns the third company-line item text. This is the last of the three
            ' visitor-address company entries.
            Return _cmbitm_Report_SortOrder_VisitorAddress_Company3
        End Get
        Set(value As String)
            ' Adding a fourth company line would need a new property and field with the same three
            ' attributes, since nothing here iterates over the company lines.
            _cmbitm_Report_SortOrder_VisitorAddress_Company3 = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Ort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_City As String
        Get
            ' Returns the visitor-address city item text. District has its own entry further down,
            ' so city and district are separate sort options.
            Return _cmbitm_Report_SortOrder_VisitorAddress_City
        End Get
        Set(value As String)
            ' The setter stores the city text only.
            _cmbitm_Report_SortOrder_VisitorAddress_City = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-PLZ' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_Postcode As String
        Get
            ' Returns the visitor-address postcode item text as stored.
            Return _cmbitm_Report_SortOrder_VisitorAddress_Postcode
        End Get
        Set(value As String)
            ' Stores the postcode text. The shipping-address postcode at the end of this part is a
            ' separate field.
            _cmbitm_Report_SortOrder_VisitorAddress_Postcode = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Straße' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_Street As String
        Get
            ' Returns the visitor-address street item text. There is no street entry among the
            ' shipping-address options in this part.
            Return _cmbitm_Report_SortOrder_VisitorAddress_Street
        End Get
        Set(value As String)
            ' The setter stores the street text without checking it.
            _cmbitm_Report_SortOrder_VisitorAddress_Street = value
        End Set
    End Property


    ''' <summary>
    ''' Per its description, this entry is the district of the town ("Ort-Teil"). City is a separate
    ''' entry.
    ''' </summary>
    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Ort-Teil' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_District As String
        Get
            ' Returns the district item text as stored.
            Return _cmbitm_Report_SortOrder_VisitorAddress_District
        End Get
        Set(value As String)
            ' Stores the district text. Its value is independent of the City entry.
            _cmbitm_Report_SortOrder_VisitorAddress_District = value
        End Set
    End Property


    ''' <summary>
    ''' Per its description, this entry is the federal state ("Bundesland"). The country is the
    ''' separate entry cmbitm_Report_SortOrder_VisitorAddress_State.
    ''' </summary>
    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Bundesland' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_FederalState As String
        Get
            ' Returns the federal-state item text. Keep it distinct from VisitorAddress_State,
            ' which is the country.
            Return _cmbitm_Report_SortOrder_VisitorAddress_FederalState
        End Get
        Set(value As String)
            ' The setter stores the federal-state text only. Translating "Bundesland" here does
            ' not touch the country entry.
            _cmbitm_Report_SortOrder_VisitorAddress_FederalState = value
        End Set
    End Property


    ''' <summary>
    ''' Per its description, this entry is the country ("Land"), not the federal state, despite the
    ''' word State in its name.
    ''' </summary>
    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Besuchsadresse-Land' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_VisitorAddress_State As String
        Get
            ' Returns the country item text. Code that wants the federal state must read
            ' VisitorAddress_FederalState instead.
            Return _cmbitm_Report_SortOrder_VisitorAddress_State
        End Get
        Set(value As String)
            ' The setter stores the country text as given.
            _cmbitm_Report_SortOrder_VisitorAddress_State = value
        End Set
    End Property


    ''' <summary>
    ''' The shipping address entries mirror the visitor address ones: Company1 to Company3, then
    ''' City and Postcode.
    ''' </summary>
    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Firmenbezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_Company1 As String
        Get
            ' Returns the first company line for the shipping address. It is a separate field from
            ' the visitor-address Company1, even though the two have the same role.
            Return _cmbitm_Report_SortOrder_ShippingAddress_Company1
        End Get
        Set(value As String)
            ' Stores only the shipping Company1 text. The visitor-address entries keep their own
            ' values.
            _cmbitm_Report_SortOrder_ShippingAddress_Company1 = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Firmenbezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_Company2 As String
        Get
            ' Returns the second shipping company-line text exactly as stored.
            Return _cmbitm_Report_SortOrder_ShippingAddress_Company2
        End Get
        Set(value As String)
            ' The setter replaces only the shipping Company2 text.
            _cmbitm_Report_SortOrder_ShippingAddress_Company2 = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Firmenbezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_Company3 As String
        Get
            ' Returns the third shipping company-line text. This ends the three shipping company
            ' entries.
            Return _cmbitm_Report_SortOrder_ShippingAddress_Company3
        End Get
        Set(value As String)
            ' The setter stores the text with no check, matching every other setter in this part.
            _cmbitm_Report_SortOrder_ShippingAddress_Company3 = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Ort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_City As String
        Get
            ' Returns the shipping-address city item text. It has no District, FederalState or
            ' State counterparts in this part.
            Return _cmbitm_Report_SortOrder_ShippingAddress_City
        End Get
        Set(value As String)
            ' Stores the shipping city text only.
            _cmbitm_Report_SortOrder_ShippingAddress_City = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SortOrder")>
    <System.ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-PLZ' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_Postcode As String
        Get
            ' Returns the shipping-address postcode item text. It is the last sort entry in this
            ' part.
            Return _cmbitm_Report_SortOrder_ShippingAddress_Postcode
        End Get
        Set(value As String)
            ' The setter stores the shipping postcode text. It leaves the visitor-address postcode
            ' entry unchanged.
            _cmbitm_Report_SortOrder_ShippingAddress_Postcode = value
        End Set
    End Property


End Class
