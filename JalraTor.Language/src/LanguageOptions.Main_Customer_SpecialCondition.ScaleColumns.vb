' Declares the caption and message texts for the customer special-condition screen of
' LanguageOptions as designer-editable properties. Each property carries a property-grid category,
' a German description for whoever edits the texts, and the Content serialization setting.
' Price-scale column captions come in groups of four per scale number: valid-from, net, gross and
' gross input. Scale 2 has only its gross-input caption here, and scales 3 through 10 have all
' four. Nearly every member is an auto-implemented property that stores whatever is assigned,
' except the Text-typed label at the end, whose setter ignores Nothing.
#Region "Imports"

Imports System.ComponentModel
Imports JalraTor.Language.Controls

#End Region

#Region "LanguageOptions"

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Customer_SpecialCondition"

    ''' <summary>
    ''' Gross-input caption for scale 2. From here on the scale number is the numeric suffix of the
    ''' property name, and each later scale repeats the order Scale, Net, Gross, GrossInput. A
    ''' renamed or reordered member therefore breaks the pattern that the names alone express.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 2. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput2 As String

    ''' <summary>
    ''' Scale3 through Scale10 all share the same description text, which names no scale number. In
    ''' the property grid only the property name tells these valid-from captions apart. As
    ''' auto-implemented String properties they hold Nothing until a value is assigned, so code
    ''' reading them early must handle Nothing.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale3 As String

    ''' <summary>
    ''' Net-price caption for scale 3. Like every auto-implemented member here, it is Overridable,
    ''' so a derived language class can replace the getter and setter without touching this
    ''' declaration.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 3. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net3 As String

    ''' <summary>
    ''' Gross-price caption for scale 3. It sits beside the net caption with no link between them:
    ''' neither property reads, derives or checks the other's value.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 3. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross3 As String

    ''' <summary>
    ''' Gross-input caption for scale 3, which closes the scale-3 group of four. The scale-4 group
    ''' starts directly after it.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 3. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput3 As String

    ''' <summary>
    ''' Start of the scale-4 group. It has the same four members and attributes as scale 3, and only
    ''' the suffix differs.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale4 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 4. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net4 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 4. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross4 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 4. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput4 As String

    ''' <summary>
    ''' Start of the scale-5 group. The same valid-from, net, gross and gross-input sequence
    ''' continues up to scale 10.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale5 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 5. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net5 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 5. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross5 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 5. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput5 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale6 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 6. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net6 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 6. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross6 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 6. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput6 As String

    ''' <summary>
    ''' Start of the scale-7 group. Its valid-from description is identical to those of the other
    ''' scales, so only the name Scale7 identifies it.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale7 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 7. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net7 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 7. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross7 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 7. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput7 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale8 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 8. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net8 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 8. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross8 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 8. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput8 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale9 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 9. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net9 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 9. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross9 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 9. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput9 As String

    ''' <summary>
    ''' Start of the scale-10 group, the highest scale number declared here. A caption for an
    ''' eleventh scale would need four new properties in the same pattern.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale10 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 10. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net10 As String

    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 10. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross10 As String

    ''' <summary>
    ''' Gross-input caption for scale 10, the last of the scale captions. The next member is the
    ''' expiry-date column, which has no scale number.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 10. Staffel' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput10 As String

    ''' <summary>
    ''' Caption for the valid-until column. It is an auto-implemented String like the scale captions
    ''' and keeps no relation to their valid-from values.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Gültigkeit bis' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_DateOfExpiry As String

    ''' <summary>
    ''' Text of the delete message. Unlike the column captions, this description and the next ones
    ''' mention a #return# placeholder for a line break. The property itself stores the assigned
    ''' string unchanged and does no replacement.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderkondition - Löschen' ein." & vbNewLine &
                    "Platzhalter #return# - für Umbruch"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Customer_SpecialCondition_Delete As String

    ''' <summary>
    ''' Message text asking to apply all marked records to every customer with the same debtor
    ''' number. It is stored as assigned, placeholder included.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderkondition - alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein." & vbNewLine &
                    "Platzhalter #return# - für Umbruch"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Customer_SpecialCondition_SetBySameDebitor As String

    ''' <summary>
    ''' Confirmation text shown after the records have been applied to customers with the same
    ''' debtor number. Like its partner above, it is a plain auto-implemented String with no
    ''' validation.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
        Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderkondition - Es wurden alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein." & vbNewLine &
                    "Platzhalter #return# - für Umbruch"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Customer_SpecialCondition_SetBySameDebitorOk As String

    ''' <summary>
    ''' Text of the already-exists message. Its Category attribute is "Group", so the property grid
    ''' lists it under that heading and not with the other special-condition members, even though
    ''' its name and description belong to this screen.
    ''' </summary>
    <Category("Group"),
     Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderkondition - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Customer_SpecialCondition_DoubleRecord As String

    ''' <summary>
    ''' Context-menu caption typed as Text and not as String. With the Content setting, the designer
    ''' writes code for the members of the existing Text object and does not assign a new instance.
    ''' Its Category is "Charting", so the grid shows it under that heading.
    ''' </summary>
    <Category("Charting"),
     Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Haupt - Kunde - Sonderkondition - alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Main_Customer_SpecialCondition_SetBySameDebitor As Text

#End Region

#Region "Interface_CustomerIndividual_0003299_Beispiel"

    ''' <summary>
    ''' Backing field for the label property below. It is written only by that setter, and only with
    ''' a non-Nothing value. Before the first assignment it holds Nothing.
    ''' </summary>
    Private _lbl_Interface_CustomerIndividual_talraTec_Document_ImportFileSelection As Text

    ''' <summary>
    ''' Unlike the members above, this property is written out with its own getter and setter, so
    ''' that assigning Nothing can be filtered. Overriding it in a derived class would bypass that
    ''' filter unless the override keeps the same check.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003299_Beispiel"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Beispiel - Info zur Auswahl der Abgleich-Datei' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_talraTec_Document_ImportFileSelection As Text
        Get
            ' Returns the stored instance itself. Text must be a reference type for the Is Nothing
            ' test below to compile, so a caller that changes members of the returned object
            ' changes what later readers see.
            Return _lbl_Interface_CustomerIndividual_talraTec_Document_ImportFileSelection
        End Get
        Set(value As Text)
            ' Assigning Nothing leaves the field untouched. For example, after setting label A and
            ' then Nothing, the getter still returns A. Once a label is set it can only be
            ' replaced by another instance and never cleared.
            If value Is Nothing Then Exit Property
            ' Stores the reference without copying it. Whoever keeps the assigned object therefore
            ' shares it with this property.
            _lbl_Interface_CustomerIndividual_talraTec_Document_ImportFileSelection = value
        End Set
    End Property

#End Region

End Class

#End Region
