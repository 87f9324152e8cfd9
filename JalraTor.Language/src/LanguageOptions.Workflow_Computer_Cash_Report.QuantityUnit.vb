' Supplies the user-visible captions and messages for a quantity-unit editor, a cash-system
' document-preset tab, a document-history view and a per-user report-selection section. Each is an
' Overridable property that stores and returns one backing field of its own. No accessor
' validates, transforms, raises an event or reads another property, so values reach readers
' exactly as assigned and the properties can be set in any order. The Category attribute sorts the
' properties into four groups in a PropertyGrid, the Description attribute supplies the help text
' shown there, and DesignerSerializationVisibility.Content tells the designer serializer to write
' out each value's contents. Control captions use the Text type, the history button uses TextType,
' and list columns, messages and the tab title are plain String.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties - QuantityUnit"

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Mengeneinheit - EDI-Kürzel'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mengeneinheit - EDI-Kürzel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_QuantityUnit_EDIIdentifier() As Text
        Get
            ' Returns the field exactly as last assigned. No fallback caption is substituted, so a
            ' field that was never set, or was set to Nothing, reaches the caller in that state
            ' and the caller has to handle it.
            Return _txt_QuantityUnit_EDIIdentifier
        End Get
        Set(ByVal value As Text)
            ' Stores the caption without any check. The matching list column header,
            ' lsv_clm_QuantityUnit_EDIIdentifier, is a separate String field, so changing this
            ' text-box label leaves that header as it was and a translation must set both.
            _txt_QuantityUnit_EDIIdentifier = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Mengeneinheit - X-Rechnung Code'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mengeneinheit - X-Rechnung Code' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_QuantityUnit_XBillCode() As Text
        Get
            ' Like every getter in this class it has no side effects, so reading it on each form
            ' refresh is cheap and returns the same value until the setter runs again.
            Return _txt_QuantityUnit_XBillCode
        End Get
        Set(ByVal value As Text)
            ' Pairs with lsv_clm_QuantityUnit_XBillCode, which keeps the column header as a String
            ' rather than a Text. The two fields are independent, so updating one does not carry
            ' over to the other.
            _txt_QuantityUnit_XBillCode = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View für 'Mengeneinheit - Auflistung'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Mengeneinheit - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_QuantityUnit() As Text
        Get
            ' Returns only the list view caption. The headers of that list's columns live in the
            ' four lsv_clm_QuantityUnit_* String properties below, and this accessor does not
            ' consult them.
            Return _lsv_QuantityUnit
        End Get
        Set(ByVal value As Text)
            ' Replaces the list view caption only. A language switch that sets this property but
            ' not the column properties leaves the headers in the previous wording.
            _lsv_QuantityUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Mengeneinheit - Matchcode'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mengeneinheit - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_QuantityUnit_Matchcode() As String
        Get
            ' Column headers in this group are plain String. Because .NET strings are immutable,
            ' handing the same instance to several readers cannot let one reader change the header
            ' another reader sees.
            Return _lsv_clm_QuantityUnit_Matchcode
        End Get
        Set(ByVal value As String)
            ' Accepts Nothing or an empty string without complaint. The property holds whatever it
            ' is given, and whether an empty header is acceptable is left to the code that builds
            ' the columns.
            _lsv_clm_QuantityUnit_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Mengeneinheit - Kürzel'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mengeneinheit - Kürzel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_QuantityUnit_DescriptionShort() As String
        Get
            ' Header for the short-name column. Unlike the EDI and X-Rechnung entries, it has no
            ' matching text-box caption in this class.
            Return _lsv_clm_QuantityUnit_DescriptionShort
        End Get
        Set(ByVal value As String)
            ' Plain assignment with no trimming or length limit, so a long header is stored as
            ' given.
            _lsv_clm_QuantityUnit_DescriptionShort = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Mengeneinheit - EDI-Kürzel der Mengeneinheit'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mengeneinheit - EDI-Kürzel der Mengeneinheit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_QuantityUnit_EDIIdentifier() As String
        Get
            ' Column counterpart of txt_QuantityUnit_EDIIdentifier. It is kept as a String because
            ' only header text is needed here, while the text-box caption uses the Text type.
            Return _lsv_clm_QuantityUnit_EDIIdentifier
        End Get
        Set(ByVal value As String)
            ' Setting this does not touch the text-box caption for the same datum. Keep both in
            ' step when rewording.
            _lsv_clm_QuantityUnit_EDIIdentifier = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Mengeneinheit - X-Rechnung Code der Mengeneinheit'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mengeneinheit - X-Rechnung Code der Mengeneinheit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_QuantityUnit_XBillCode() As String
        Get
            ' Column counterpart of txt_QuantityUnit_XBillCode. It returns the stored header text
            ' unchanged.
            Return _lsv_clm_QuantityUnit_XBillCode
        End Get
        Set(ByVal value As String)
            ' Independent of the text-box caption for the same X-Rechnung code, so each must be
            ' assigned separately.
            _lsv_clm_QuantityUnit_XBillCode = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Mengeneinheit - Löschen'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Mengeneinheit - Löschen' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_QuantityUnit_Delete() As String
        Get
            ' Returns the delete confirmation text raw, with any #return# placeholder still in it.
            ' Any line-break substitution the Description promises happens outside this accessor.
            Return _msg_QuantityUnit_Delete
        End Get
        Set(ByVal value As String)
            ' The setter does not require or insert the #return# token. A message written without
            ' it is stored and returned as a single line of text.
            _msg_QuantityUnit_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Mengeneinheit - Bereits Gelöscht'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Mengeneinheit - Bereits Gelöscht' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_QuantityUnit_Killed() As String
        Get
            ' The Description names three tokens: #return#, #Zeit# for the deletion timestamp and
            ' #Benutzer# for the deleting user. The getter hands them back verbatim, so whoever
            ' shows the message has to fill in time and user.
            Return _msg_QuantityUnit_Killed
        End Get
        Set(ByVal value As String)
            ' No check is made that the assigned text contains #Zeit# or #Benutzer#. If a
            ' translation drops a token, the stored message simply lacks that spot for the value.
            _msg_QuantityUnit_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Nachricht für 'Mengeneinheit - Bereits Vorhanden'
    ''' </summary>
    <System.ComponentModel.Category("QuantityUnit")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Mengeneinheit - Bereits Vorhanden' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_QuantityUnit_DoubleRecord() As String
        Get
            ' Duplicate-record message. Like the other two messages in this group it is returned
            ' unformatted, with only #return# listed as a placeholder.
            Return _msg_QuantityUnit_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Stored as given. Duplicate detection itself is not done by this property; it only
            ' holds the wording.
            _msg_QuantityUnit_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Properties - Workflow_Computer_Cash_Report"

    ''' <summary>
    ''' Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Cash_Report_Receipt() As Text
        Get
            ' The cash-report region follows a fixed grid. There are four document kinds (Receipt,
            ' Document, Report, Coupon), each with one label, one name text box and four radio
            ' captions. That makes 4 + 4 + 16 = 24 Text properties, plus the String tab title.
            Return _lbl_Workflow_Computer_Cash_Report_Receipt
        End Get
        Set(ByVal value As Text)
            ' Sets only the receipt label. The receipt text box and its four radio captions each
            ' have their own field and need their own assignment.
            _lbl_Workflow_Computer_Cash_Report_Receipt = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Rechnung'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Rechnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Cash_Report_Document() As Text
        Get
            ' Label for the Document kind, whose summary calls it an invoice. The property name
            ' stays Document, so code refers to it by that name.
            Return _lbl_Workflow_Computer_Cash_Report_Document
        End Get
        Set(ByVal value As Text)
            ' Assignment replaces only this label's value. The Document text box and radio
            ' captions keep their current values.
            _lbl_Workflow_Computer_Cash_Report_Document = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlag'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Cash_Report_Report() As Text
        Get
            ' Label for the Report kind, whose summary calls it a down-payment entry. Its text box
            ' summary calls it a down-payment list.
            Return _lbl_Workflow_Computer_Cash_Report_Report
        End Get
        Set(ByVal value As Text)
            ' Stored without checks. The accessor does not compare it with the other three labels
            ' of the grid, so identical captions are allowed.
            _lbl_Workflow_Computer_Cash_Report_Report = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Cash_Report_Coupon() As Text
        Get
            ' Label for the Coupon kind, the fourth and last column of the preset grid.
            Return _lbl_Workflow_Computer_Cash_Report_Coupon
        End Get
        Set(ByVal value As Text)
            ' Plain assignment that completes the set of four labels.
            _lbl_Workflow_Computer_Cash_Report_Coupon = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Name'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_Cash_Report_Receipt() As Text
        Get
            ' Caption of the name text box for the receipt preset. It is distinct from the receipt
            ' label above, even though both names end in Receipt.
            Return _txt_Workflow_Computer_Cash_Report_Receipt
        End Get
        Set(ByVal value As Text)
            ' Changing this does not alter lbl_Workflow_Computer_Cash_Report_Receipt. The label
            ' and the text box share a suffix but not a field.
            _txt_Workflow_Computer_Cash_Report_Receipt = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Standard-Beleg - Name'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Standard-Beleg - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_Cash_Report_Document() As Text
        Get
            ' Name text box caption for the Document kind. Its summary calls it a standard
            ' document.
            Return _txt_Workflow_Computer_Cash_Report_Document
        End Get
        Set(ByVal value As Text)
            ' Stored as given. Nothing ties it to the Document label or radio captions.
            _txt_Workflow_Computer_Cash_Report_Document = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Name'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_Cash_Report_Report() As Text
        Get
            ' Name text box caption for the Report kind.
            Return _txt_Workflow_Computer_Cash_Report_Report
        End Get
        Set(ByVal value As Text)
            ' Independent assignment, the third of the four text-box captions.
            _txt_Workflow_Computer_Cash_Report_Report = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Name'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Computer_Cash_Report_Coupon() As Text
        Get
            ' Name text box caption for the Coupon kind.
            Return _txt_Workflow_Computer_Cash_Report_Coupon
        End Get
        Set(ByVal value As Text)
            ' Completes the four text-box captions. Each one must be set separately, because no
            ' property fans a value out to the others.
            _txt_Workflow_Computer_Cash_Report_Coupon = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Receipt_None() As Text
        Get
            ' First of four receipt radio captions: None, Selection, Preview and Printer. Its
            ' summary text matches the Selection entry, so identify the option by the property
            ' name rather than the summary.
            Return _rad_Workflow_Computer_Cash_Report_Receipt_None
        End Get
        Set(ByVal value As Text)
            ' Stores only the None caption. Which radio button is checked is not state kept here;
            ' this class holds wording only.
            _rad_Workflow_Computer_Cash_Report_Receipt_None = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Receipt_Selection() As Text
        Get
            ' Selection caption of the receipt radio group. It shares its summary text with the
            ' None entry above.
            Return _rad_Workflow_Computer_Cash_Report_Receipt_Selection
        End Get
        Set(ByVal value As Text)
            ' Assignment touches this caption alone. The other three receipt radio captions are
            ' unaffected.
            _rad_Workflow_Computer_Cash_Report_Receipt_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Vorschau'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Vorschau' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Receipt_Preview() As Text
        Get
            ' Preview caption of the receipt radio group.
            Return _rad_Workflow_Computer_Cash_Report_Receipt_Preview
        End Get
        Set(ByVal value As Text)
            ' Stored as given, with no check against the other captions in its group.
            _rad_Workflow_Computer_Cash_Report_Receipt_Preview = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Drucker'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Kassenbon - Auswahl - Drucker' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Receipt_Printer() As Text
        Get
            ' Printer caption, the last of the four receipt options.
            Return _rad_Workflow_Computer_Cash_Report_Receipt_Printer
        End Get
        Set(ByVal value As Text)
            ' Completes the receipt group. If any of the four is left unset, that option keeps
            ' whatever value its field already holds.
            _rad_Workflow_Computer_Cash_Report_Receipt_Printer = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Document_None() As Text
        Get
            ' Start of the Document radio group, in the same None, Selection, Preview, Printer
            ' order as the receipt group. Its summary again reads Selektion, so the property name
            ' identifies it as the None option.
            Return _rad_Workflow_Computer_Cash_Report_Document_None
        End Get
        Set(ByVal value As Text)
            ' Sets the Document None caption only.
            _rad_Workflow_Computer_Cash_Report_Document_None = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Document_Selection() As Text
        Get
            ' Document Selection caption, returned unchanged.
            Return _rad_Workflow_Computer_Cash_Report_Document_Selection
        End Get
        Set(ByVal value As Text)
            ' Independent of the receipt group's Selection caption. Identical wording in several
            ' groups still has to be assigned once per group.
            _rad_Workflow_Computer_Cash_Report_Document_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Vorschau'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Vorschau' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Document_Preview() As Text
        Get
            ' Document Preview caption.
            Return _rad_Workflow_Computer_Cash_Report_Document_Preview
        End Get
        Set(ByVal value As Text)
            ' Plain assignment with no side effects on the other groups.
            _rad_Workflow_Computer_Cash_Report_Document_Preview = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Drucker'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Beleg - Auswahl - Drucker' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Document_Printer() As Text
        Get
            ' Document Printer caption, closing the second radio group.
            Return _rad_Workflow_Computer_Cash_Report_Document_Printer
        End Get
        Set(ByVal value As Text)
            ' Stored as given. Together with the three entries above it completes the Document
            ' options.
            _rad_Workflow_Computer_Cash_Report_Document_Printer = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Report_None() As Text
        Get
            ' Start of the Report radio group. As in the earlier groups, the summary of the None
            ' entry repeats the Selektion wording.
            Return _rad_Workflow_Computer_Cash_Report_Report_None
        End Get
        Set(ByVal value As Text)
            ' Sets the Report None caption only.
            _rad_Workflow_Computer_Cash_Report_Report_None = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Report_Selection() As Text
        Get
            ' Report Selection caption.
            Return _rad_Workflow_Computer_Cash_Report_Report_Selection
        End Get
        Set(ByVal value As Text)
            ' Assignment with no validation, so Nothing is accepted and later returned.
            _rad_Workflow_Computer_Cash_Report_Report_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Vorschau'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Vorschau' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Report_Preview() As Text
        Get
            ' Report Preview caption.
            Return _rad_Workflow_Computer_Cash_Report_Report_Preview
        End Get
        Set(ByVal value As Text)
            ' Stored independently of the Preview captions of the other three groups.
            _rad_Workflow_Computer_Cash_Report_Report_Preview = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Drucker'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Abschlagsliste - Auswahl - Drucker' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Report_Printer() As Text
        Get
            ' Report Printer caption, closing the third radio group.
            Return _rad_Workflow_Computer_Cash_Report_Report_Printer
        End Get
        Set(ByVal value As Text)
            ' Plain assignment. No other property reads or mirrors this value.
            _rad_Workflow_Computer_Cash_Report_Report_Printer = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Coupon_None() As Text
        Get
            ' Start of the Coupon radio group, the fourth and last group of four.
            Return _rad_Workflow_Computer_Cash_Report_Coupon_None
        End Get
        Set(ByVal value As Text)
            ' Sets the Coupon None caption only.
            _rad_Workflow_Computer_Cash_Report_Coupon_None = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Selektion'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Coupon_Selection() As Text
        Get
            ' Coupon Selection caption.
            Return _rad_Workflow_Computer_Cash_Report_Coupon_Selection
        End Get
        Set(ByVal value As Text)
            ' Stored as given, with no cross-check against the None caption whose summary matches
            ' it.
            _rad_Workflow_Computer_Cash_Report_Coupon_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Vorschau'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Vorschau' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Coupon_Preview() As Text
        Get
            ' Coupon Preview caption.
            Return _rad_Workflow_Computer_Cash_Report_Coupon_Preview
        End Get
        Set(ByVal value As Text)
            ' Independent assignment, like the other fifteen radio captions.
            _rad_Workflow_Computer_Cash_Report_Coupon_Preview = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Drucker'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung - Gutscheindruck - Auswahl - Drucker' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Computer_Cash_Report_Coupon_Printer() As Text
        Get
            ' Coupon Printer caption, the sixteenth and last radio caption of the region.
            Return _rad_Workflow_Computer_Cash_Report_Coupon_Printer
        End Get
        Set(ByVal value As Text)
            ' Completes the radio captions. Across the four groups, all sixteen must be set one by
            ' one for a full translation.
            _rad_Workflow_Computer_Cash_Report_Coupon_Printer = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des TabPage für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Computer_Cash_Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des TabPage für 'Workflow - Computer - Kassen-System - Beleg-Voreinstellung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_Computer_Cash_Report() As String
        Get
            ' Tab page title, kept as String rather than Text. It is the only String member of the
            ' cash-report region; the other twenty-four are Text.
            Return _tab_Workflow_Computer_Cash_Report
        End Get
        Set(ByVal value As String)
            ' Stores the title only. The labels, text boxes and radio buttons on that tab are not
            ' updated by this assignment.
            _tab_Workflow_Computer_Cash_Report = value
        End Set
    End Property

#End Region

#Region "Properties - Main_Document_History"

    ''' <summary>
    ''' Beschriftung für die Schaltfläche 'Beleg-Verfolgung'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Verfolgung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_History() As TextType
        Get
            ' The only property in the class typed TextType instead of Text or String, so callers
            ' reading this button caption get a different type from the neighbouring labels and
            ' check boxes.
            Return _btn_Main_Document_History
        End Get
        Set(ByVal value As TextType)
            ' Accepts a TextType value as given. Code that assumes a Text for every caption must
            ' treat this member separately.
            _btn_Main_Document_History = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung des Labels für 'Beleg-Verfolgung - Überschrift'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Verfolgung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_History_Headline() As Text
        Get
            ' Headline label of the document-history view, returned unchanged.
            Return _lbl_Main_Document_History_Headline
        End Get
        Set(ByVal value As Text)
            ' Plain assignment. The button caption and check box captions of the same view keep
            ' their own values.
            _lbl_Main_Document_History_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung der Checkbox für 'Beleg-Verfolgung - Vorwärtssuche'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg-Verfolgung - Vorwärtssuche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_History_LinkForward() As Text
        Get
            ' Caption of the forward-search check box. Whether forward links are searched is not
            ' stored here; only the caption text is.
            Return _chk_Main_Document_History_LinkForward
        End Get
        Set(ByVal value As Text)
            ' Stored as given, independent of the backward-search caption.
            _chk_Main_Document_History_LinkForward = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung der Checkbox für 'Beleg-Verfolgung - Rückwärtssuche'
    ''' </summary>
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg-Verfolgung - Rückwärtssuche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_History_LinkBackward() As Text
        Get
            ' Caption of the backward-search check box, the counterpart of the forward caption
            ' above.
            Return _chk_Main_Document_History_LinkBackward
        End Get
        Set(ByVal value As Text)
            ' Assignment affects only this check box caption. Each of the two direction captions
            ' must be set separately.
            _chk_Main_Document_History_LinkBackward = value
        End Set
    End Property

#End Region

#Region "Properties - Workflow_User"

    ''' <summary>
    ''' Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Liste als Standard ausführen - Überschrift'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Liste als Standard ausführen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Headline() As Text
        Get
            ' Headline of the per-user report selection section. It is one of three Text captions
            ' in the Workflow_User category.
            Return _lbl_Workflow_User_ReportSelection_Headline
        End Get
        Set(ByVal value As Text)
            ' Stored without checks. The two default-list captions below are unaffected.
            _lbl_Workflow_User_ReportSelection_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Artikel'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Article() As Text
        Get
            ' Caption for the default report list used for articles.
            Return _lbl_Workflow_User_ReportSelection_Article
        End Get
        Set(ByVal value As Text)
            ' Plain assignment with no link to the serial-number caption that follows.
            _lbl_Workflow_User_ReportSelection_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Artikel-Seriennummer'
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Artikel-Seriennummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_ArticleSerialNumber() As Text
        Get
            ' Caption for the default report list used for article serial numbers, the last
            ' property of the class.
            Return _lbl_Workflow_User_ReportSelection_ArticleSerialNumber
        End Get
        Set(ByVal value As Text)
            ' Stores the value as given. Like every setter here, it neither validates nor raises
            ' change notification, so any display bound to it is not told of the change.
            _lbl_Workflow_User_ReportSelection_ArticleSerialNumber = value
        End Set
    End Property

#End Region

End Class
