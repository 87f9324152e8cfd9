' Declares, as one part of the partial LanguageOptions class, the caption settings for the
' customer special-discount screen keyed by article type: labels, text-box captions and one
' list-view column header. Every member is an Overridable auto-implemented property with no
' initializer, so each holds Nothing until something assigns it, and a derived class may override
' any of them. Category gathers all of them under one heading in a property grid, and Description
' supplies the German help text shown there. Content serialization visibility makes the designer
' write out the members of each value instead of a reference to it. The Imports line brings these
' three attribute types into scope.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Customer_SpecialMainTypeArticleDiscount"

#Region "Labels"

    ''' <summary>
    ''' Caption for the label of discount tier 4 of the customer, as its description says. The label
    ''' captions for tiers 4 to 10 share one pattern: only the digit in the property name and the
    ''' digit in the description change. A new tier needs both edited, and the Category string must
    ''' match the others exactly or the property lands under a separate heading in the grid.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 4 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale4() As Text

    ''' <summary>
    ''' Label caption for tier 5; it pairs by number with the text-box captions txt_..._Scale5 and
    ''' txt_...5 further down.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 5 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale5() As Text

    ''' <summary>
    ''' Label caption for tier 6, same pattern as tier 4.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 6 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale6() As Text

    ''' <summary>
    ''' Label caption for tier 7. Like every member here it starts as Nothing, so code that reads it
    ''' before any assignment gets Nothing.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 7 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale7() As Text

    ''' <summary>
    ''' Label caption for tier 8.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 8 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale8() As Text

    ''' <summary>
    ''' Label caption for tier 9.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 9 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale9() As Text

    ''' <summary>
    ''' Label caption for tier 10, the highest tier number that appears anywhere in this file.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 10 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale10() As Text

    ''' <summary>
    ''' Caption for the label reading "discount valid from". Its description is built by joining
    ''' string literals with &amp;, which is still a constant expression, as an attribute argument
    ''' has to be.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt gültig ab" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_MainScale() As Text

    ''' <summary>
    ''' Caption for the label of the tiered discount ("Staffel-Rabatt"), the heading word for the
    ''' tier rows, as opposed to the single customer discount at txt_..._Discount.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - " & "Staffel-Rabatt" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_MainScaleDiscount() As Text

#End Region

#Region "Labels"

    ''' <summary>
    ''' This second "Labels" region holds the plausibility captions for the discount tiers; a region
    ''' only groups lines in the editor, so repeating the name has no effect on compilation. This
    ''' one is the caption for the state "effective".
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - " & "Plausibilitätsanzeige der Rabattstaffel - wirksam" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_PlausibilityScaleTrue() As Text

    ''' <summary>
    ''' Caption for the plausibility state "ineffective", the counterpart of PlausibilityScaleTrue.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - " & "Plausibilitätsanzeige der Rabattstaffel - unwirksam" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_PlausibilityScaleFalse() As Text

    ''' <summary>
    ''' Caption for a more specific "ineffective" state, whose description gives the reason: a tier
    ''' must be larger than the one before it. For example, a tier 2 quantity of 5 after a tier 1
    ''' quantity of 10 fits this case.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - " & "unwirksam (Staffel muss grösser als vorherige sein)" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_PlausibilityScaleProportionFalse() As Text

#End Region

#Region "TextBoxes"

    ''' <summary>
    ''' Caption for the text box of the article type. The list-view column at the end of the file
    ''' carries the same description text, but it is a String, not a Text.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Artikel-Type" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_MainType() As Text

    ''' <summary>
    ''' Caption for the text box holding discount information ("Rabattinformation").
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabattinformation" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Info() As Text

    ''' <summary>
    ''' Caption for the text box of the document attribute ("Beleg-Merkmal").
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Beleg-Merkmal" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote() As Text

    ''' <summary>
    ''' Caption for the text box of the customer's discount, the single value with no tier number in
    ''' its name.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Discount() As Text

    ''' <summary>
    ''' Tier properties come in pairs from here on: the _ScaleN property captions the quantity box
    ''' of tier N, and the name ending in a bare N captions the discount box for that tier. For tier
    ''' 1, this property labels "1. Mengenstaffel" (quantity tier 1), and the next one labels the
    ''' customer discount for that tier.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "1. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale1() As Text

    ''' <summary>
    ''' Caption for the discount text box of tier 1. Its name has no underscore before the digit,
    ''' which is the only thing that separates it from the quantity member in the name.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 1. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount1() As Text

    ''' <summary>
    ''' Quantity caption for tier 2.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "2. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale2() As Text

    ''' <summary>
    ''' Discount caption for tier 2.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 2. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount2() As Text

    ''' <summary>
    ''' Quantity caption for tier 3; renaming it would break any code or serialized data that refers
    ''' to it by name.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "3. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale3() As Text

    ''' <summary>
    ''' Discount caption for tier 3.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 3. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount3() As Text

    ''' <summary>
    ''' Quantity caption for tier 4, shown next to the label lbl_..._Scale4 declared at the top.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "4. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale4() As Text

    ''' <summary>
    ''' Discount caption for tier 4.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 4. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount4() As Text

    ''' <summary>
    ''' Quantity caption for tier 5.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "5. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale5() As Text

    ''' <summary>
    ''' Discount caption for tier 5.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 5. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount5() As Text

    ''' <summary>
    ''' Quantity caption for tier 6.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "6. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale6() As Text

    ''' <summary>
    ''' Discount caption for tier 6.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 6. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount6() As Text

    ''' <summary>
    ''' Quantity caption for tier 7.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "7. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale7() As Text

    ''' <summary>
    ''' Discount caption for tier 7.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 7. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount7() As Text

    ''' <summary>
    ''' Quantity caption for tier 8.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "8. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale8() As Text

    ''' <summary>
    ''' Discount caption for tier 8.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 8. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount8() As Text

    ''' <summary>
    ''' Quantity caption for tier 9.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "9. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale9() As Text

    ''' <summary>
    ''' Discount caption for tier 9.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 9. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount9() As Text

    ''' <summary>
    ''' Quantity caption for tier 10, the last quantity tier declared.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "10. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount_Scale10() As Text

    ''' <summary>
    ''' Discount caption for tier 10, which ends the twenty tier pairs (quantity and discount for
    ''' tiers 1 to 10).
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderrabatt - " & "Rabatt des Kunden für die 10. Mengenstaffel" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleDiscount10() As Text

#End Region

#Region "List-View-Columns"

    ''' <summary>
    ''' Header text for the article-type column of the list view. Unlike every other member in this
    ''' file it is a plain String, so callers get the text itself and not a Text object, and it too
    ''' is Nothing until assigned.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderrabatt - " & "Artikel-Type" & "' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialMainTypeArticleDiscount_MainType() As String

#End Region

#End Region 'Main_Customer_SpecialMainTypeArticleDiscount

End Class
