' Holds the localised texts for one slice of the language settings: messages for the
' commission-scale screens, and captions for the report, label, word-processing and newsletter
' buttons. It also covers the newsletter test-send and scheduling controls, a payment-practice
' section, and the labels and list-view column headers of an info screen. Each text is a private
' backing field exposed through an Overridable property, so a derived class can replace any single
' entry without touching the others. System.ComponentModel attributes sort the properties into
' property-grid categories and supply the German help text shown for each.
' DesignerSerializationVisibility.Content, set on most of them, tells a designer serializer to
' write out the contents of the value instead of the reference. No property formats, validates or
' substitutes anything, so the placeholders named in the descriptions reach callers exactly as
' stored.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main - Provision-Staffel"

    ''' <summary>
    ''' Message for the commission-scale screen when the record has already been deleted, kept as a
    ''' plain String rather than a Text or TextType object. Its Description lists three
    ''' placeholders: #return# for a line break, #Zeit# for the deletion date and time, and
    ''' #Benutzer# for the user who deleted it. Whoever shows the message has to replace them,
    ''' because this property returns them untouched.
    ''' </summary>
    Private _msg_Main_Distributor_SubProvision_Killed As String
    ''' <summary>
    ''' Category decides which group a property grid lists the property under, and Description
    ''' supplies the help line shown when it is selected. Neither attribute changes what the getter
    ''' or setter does at run time.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Provision-Staffel - Bereits Gelöscht' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubProvision_Killed As String
        Get
            ' Returns the stored string as is. A stored value such as "Gelöscht am
            ' #Zeit##return#von #Benutzer#" comes back with all three markers still in place.
            Return _msg_Main_Distributor_SubProvision_Killed
        End Get
        Set(value As String)
            ' Stores whatever arrives, including Nothing or an empty string, with no guard. After
            ' assigning Nothing, the next read yields Nothing, so any formatting code reading it
            ' must cope with a null string.
            _msg_Main_Distributor_SubProvision_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message for an invalid price-category selection on the commission-scale screen. Its
    ''' Description lists only #return# as a placeholder, so the text has no slot for inserting the
    ''' offending value.
    ''' </summary>
    Private _msg_Main_Distributor_SubProvision_InvalidPriceCategorySelection As String
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Provision-Staffel - Ungültige Auswahl der Preis-Kategorie' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubProvision_InvalidPriceCategorySelection As String
        Get
            ' Plain pass-through getter. Overriding it in a derived class is the way to supply a
            ' computed or fallback message instead of the stored one.
            Return _msg_Main_Distributor_SubProvision_InvalidPriceCategorySelection
        End Get
        Set(value As String)
            _msg_Main_Distributor_SubProvision_InvalidPriceCategorySelection = value
        End Set
    End Property

    ''' <summary>
    ''' Message for an invalid document-note selection on the commission-scale screen. Like the
    ''' previous entry, it accepts only #return# according to its Description.
    ''' </summary>
    Private _msg_Main_Distributor_SubProvision_InvalidDocumentNoteSelection As String
    <System.ComponentModel.Category("Main_Distributor_SubProvision")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Provision-Staffel - Ungültige Auswahl des Beleg-Merkmals' ein." & vbNewLine &
                                          "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubProvision_InvalidDocumentNoteSelection As String
        Get
            Return _msg_Main_Distributor_SubProvision_InvalidDocumentNoteSelection
        End Get
        Set(value As String)
            ' No null check here, unlike the report button setters below. Assigning Nothing
            ' replaces any earlier text.
            _msg_Main_Distributor_SubProvision_InvalidDocumentNoteSelection = value
        End Set
    End Property

#End Region

#Region "Report"

    ''' <summary>
    ''' Caption object for the report designer button. It uses TextType rather than Text, so its
    ''' setter and its neighbours follow the null-ignoring pattern.
    ''' </summary>
    Private _btn_Report_Design As TextType
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Report - Designer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Report_Design As TextType
        Get
            ' Before the setter has ever received a non-Nothing value, this returns Nothing,
            ' because the field declaration has no initializer.
            Return _btn_Report_Design
        End Get
        Set(value As TextType)
            ' Ignores Nothing so that a caption, once set, cannot be cleared by accident. For
            ' example, assigning caption A and then Nothing leaves A in place, and the getter
            ' still returns A. Replacing the caption requires another non-Nothing object.
            If value IsNot Nothing Then _btn_Report_Design = value
        End Set
    End Property

    ''' <summary>
    ''' Caption object for the report start button. It is paired with the designer button above and
    ''' keeps the same null rule.
    ''' </summary>
    Private _btn_Report_Start As TextType
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Report - Starten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Report_Start As TextType
        Get
            Return _btn_Report_Start
        End Get
        Set(value As TextType)
            ' Same guard as the designer caption: an assignment of Nothing is dropped silently,
            ' and no error is raised.
            If value IsNot Nothing Then _btn_Report_Start = value
        End Set
    End Property

#End Region


#Region "ReportLabel"

    ''' <summary>
    ''' Caption object for the label designer button. It is grouped under the ReportLabel category,
    ''' separate from the ordinary report buttons.
    ''' </summary>
    Private _btn_ReportLabel_Design As TextType
    <System.ComponentModel.Category("ReportLabel")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Etiketten - Designer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ReportLabel_Design As TextType
        Get
            Return _btn_ReportLabel_Design
        End Get
        Set(value As TextType)
            ' Keeps the previous label-designer caption when Nothing is assigned.
            If value IsNot Nothing Then _btn_ReportLabel_Design = value
        End Set
    End Property

    ''' <summary>
    ''' Caption object for the label start button, the counterpart of the label designer caption.
    ''' </summary>
    Private _btn_ReportLabel_Start As TextType
    <System.ComponentModel.Category("ReportLabel")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Etiketten - Starten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ReportLabel_Start As TextType
        Get
            Return _btn_ReportLabel_Start
        End Get
        Set(value As TextType)
            ' Null-ignoring setter, matching the other label and report buttons.
            If value IsNot Nothing Then _btn_ReportLabel_Start = value
        End Set
    End Property

#End Region

#Region "Report_TextProcessing"

    ''' <summary>
    ''' Caption object for the letter design button in the word-processing category. Its Description
    ''' says that this button opens the word processor for designing the letter.
    ''' </summary>
    Private _btn_Report_TextProcessing_Design As TextType
    <System.ComponentModel.Category("Report_TextProcessing")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Report - Brief - Starte Word zum Design' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Report_TextProcessing_Design As TextType
        Get
            Return _btn_Report_TextProcessing_Design
        End Get
        Set(value As TextType)
            ' Assigning Nothing has no effect. The caption last set stays active.
            If value IsNot Nothing Then _btn_Report_TextProcessing_Design = value
        End Set
    End Property

    ''' <summary>
    ''' Caption object for the letter print button in the word-processing category.
    ''' </summary>
    Private _btn_Report_TextProcessing_Start As TextType
    <System.ComponentModel.Category("Report_TextProcessing")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Report - Brief - Starte Word zum Druck' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Report_TextProcessing_Start As TextType
        Get
            Return _btn_Report_TextProcessing_Start
        End Get
        Set(value As TextType)
            ' Same null guard as the design caption, so both word-processing captions stay
            ' non-Nothing once they have been initialised.
            If value IsNot Nothing Then _btn_Report_TextProcessing_Start = value
        End Set
    End Property

#End Region

#Region "Report_Newsletter"

    ''' <summary>
    ''' Caption object for the newsletter button that the Description calls the preview. Despite the
    ''' Design suffix in the name, the help text describes a preview.
    ''' </summary>
    Private _btn_Report_Newsletter_Design As TextType
    <System.ComponentModel.Category("Report_Newsletter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Report - Newsletter - Vorschau Newsletter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Report_Newsletter_Design As TextType
        Get
            Return _btn_Report_Newsletter_Design
        End Get
        Set(value As TextType)
            ' Null-ignoring setter, consistent with every report-family button caption above it.
            If value IsNot Nothing Then _btn_Report_Newsletter_Design = value
        End Set
    End Property

    ''' <summary>
    ''' Caption object for the button that starts the newsletter run.
    ''' </summary>
    Private _btn_Report_Newsletter_Start As TextType
    <System.ComponentModel.Category("Report_Newsletter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Report - Newsletter - Starte Newsletter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Report_Newsletter_Start As TextType
        Get
            Return _btn_Report_Newsletter_Start
        End Get
        Set(value As TextType)
            ' Keeps the last non-Nothing caption for the newsletter start button.
            If value IsNot Nothing Then _btn_Report_Newsletter_Start = value
        End Set
    End Property

#End Region

#Region "Newsletter_DeliveryTest"

    ''' <summary>
    ''' Caption for the test-send checkbox. It is a Text rather than a TextType, and it sits under
    ''' the Report category even though its region covers newsletter test delivery.
    ''' </summary>
    Private _chk_Mail_DeliveryTest As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Mail - Testversand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Mail_DeliveryTest As Text
        Get
            Return _chk_Mail_DeliveryTest
        End Get
        Set(value As Text)
            ' Unlike the button captions, this setter accepts Nothing. The checkbox caption can
            ' therefore be cleared, and a later read returns Nothing.
            _chk_Mail_DeliveryTest = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the test-send info label.
    ''' </summary>
    Private _lbl_Mail_DeliveryTestInfo As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Mail - Testversand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Mail_DeliveryTestInfo As Text
        Get
            Return _lbl_Mail_DeliveryTestInfo
        End Get
        Set(value As Text)
            _lbl_Mail_DeliveryTestInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Label text that, according to its Description, informs the user that the handover during a
    ''' test send is limited to 10. The property holds only the wording. No count is stored or
    ''' checked here.
    ''' </summary>
    Private _lbl_Mail_DeliveryTest As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Mail - Testversand - Info zu Begrenzung der Übergabe auf 10' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Mail_DeliveryTest As Text
        Get
            Return _lbl_Mail_DeliveryTest
        End Get
        Set(value As Text)
            _lbl_Mail_DeliveryTest = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the test mail address.
    ''' </summary>
    Private _lbl_Mail_DeliveryTest_MailAddress As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Mail - Test-Mailadresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Mail_DeliveryTest_MailAddress As Text
        Get
            Return _lbl_Mail_DeliveryTest_MailAddress
        End Get
        Set(value As Text)
            _lbl_Mail_DeliveryTest_MailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the test mail address textbox. It is grouped under Process rather than Report, so a
    ''' property grid lists it apart from the other test-send entries.
    ''' </summary>
    Private _txt_Mail_DeliveryTest_MailAddress As Text
    <System.ComponentModel.Category("Process")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mail - Test-Mailadresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Mail_DeliveryTest_MailAddress As Text
        Get
            Return _txt_Mail_DeliveryTest_MailAddress
        End Get
        Set(value As Text)
            ' Stores Nothing as readily as a value, with no guard.
            _txt_Mail_DeliveryTest_MailAddress = value
        End Set
    End Property

#End Region

#Region "Report_Newsletter"

    ''' <summary>
    ''' Text for the newsletter send-date textbox, also grouped under Process.
    ''' </summary>
    Private _txt_Report_Newsletter_SendDate As Text
    <System.ComponentModel.Category("Process")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Newsletter - Sende-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Newsletter_SendDate As Text
        Get
            Return _txt_Report_Newsletter_SendDate
        End Get
        Set(value As Text)
            ' Unguarded setter, so the send-date text can be reset to Nothing.
            _txt_Report_Newsletter_SendDate = value
        End Set
    End Property

#End Region

#Region "ReportText"

    ''' <summary>
    ''' Caption for the report list-name textbox. This entry starts a run of name and description
    ''' texts whose setters all ignore Nothing.
    ''' </summary>
    Private _txt_Report_ReportName As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Listen-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ReportName As Text
        Get
            Return _txt_Report_ReportName
        End Get
        Set(value As Text)
            ' Drops Nothing. For example, once a name caption N is set, assigning Nothing leaves
            ' N, and only a new non-Nothing Text replaces it.
            If value IsNot Nothing Then _txt_Report_ReportName = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the report list-description textbox, paired with the list-name caption.
    ''' </summary>
    Private _txt_Report_ReportDescription As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Listen-Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ReportDescription As Text
        Get
            Return _txt_Report_ReportDescription
        End Get
        Set(value As Text)
            ' Same null guard as the list-name caption, so a set name and description cannot be
            ' cleared one at a time.
            If value IsNot Nothing Then _txt_Report_ReportDescription = value
        End Set
    End Property

#End Region

#Region "ReportLabel"

    ''' <summary>
    ''' Caption for the label-name textbox in the ReportLabel category.
    ''' </summary>
    Private _txt_Report_ReportLabelName As Text
    <System.ComponentModel.Category("ReportLabel")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Etiketten-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ReportLabelName As Text
        Get
            Return _txt_Report_ReportLabelName
        End Get
        Set(value As Text)
            ' Keeps the existing label-name caption when Nothing is assigned.
            If value IsNot Nothing Then _txt_Report_ReportLabelName = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the label-description textbox.
    ''' </summary>
    Private _txt_Report_ReportLabelDescription As Text
    <System.ComponentModel.Category("ReportLabel")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Etiketten-Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_ReportLabelDescription As Text
        Get
            Return _txt_Report_ReportLabelDescription
        End Get
        Set(value As Text)
            ' Null-ignoring setter, matching the label-name caption.
            If value IsNot Nothing Then _txt_Report_ReportLabelDescription = value
        End Set
    End Property

#End Region

#Region "DunningLetter"

    ''' <summary>
    ''' Caption for the dunning-letter name textbox. It has its own DunningLetter category, whereas
    ''' the letter and newsletter name texts below fall under Report.
    ''' </summary>
    Private _txt_Report_DunningLetterName As Text
    <System.ComponentModel.Category("DunningLetter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'DunningLetter - Listen-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_DunningLetterName As Text
        Get
            Return _txt_Report_DunningLetterName
        End Get
        Set(value As Text)
            ' Ignores Nothing, like every name and description setter in this run.
            If value IsNot Nothing Then _txt_Report_DunningLetterName = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the dunning-letter description textbox.
    ''' </summary>
    Private _txt_Report_DunningLetterDescription As Text
    <System.ComponentModel.Category("DunningLetter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'DunningLetter - Mahnung-Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_DunningLetterDescription As Text
        Get
            Return _txt_Report_DunningLetterDescription
        End Get
        Set(value As Text)
            ' Ignores Nothing for the dunning-letter description, keeping it paired with the name
            ' caption.
            If value IsNot Nothing Then _txt_Report_DunningLetterDescription = value
        End Set
    End Property

#End Region

#Region "Letter"

    ''' <summary>
    ''' Caption for the letter-name textbox. It is grouped under Report even though the region is
    ''' labelled Letter.
    ''' </summary>
    Private _txt_Report_LetterName As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Brief-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_LetterName As Text
        Get
            Return _txt_Report_LetterName
        End Get
        Set(value As Text)
            ' Null-ignoring setter for the letter name.
            If value IsNot Nothing Then _txt_Report_LetterName = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the letter-description textbox.
    ''' </summary>
    Private _txt_Report_LetterDescription As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Brief-Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_LetterDescription As Text
        Get
            Return _txt_Report_LetterDescription
        End Get
        Set(value As Text)
            ' Keeps the previous letter-description text when Nothing is assigned.
            If value IsNot Nothing Then _txt_Report_LetterDescription = value
        End Set
    End Property

#End Region

#Region "Newsletter"

    ''' <summary>
    ''' Caption for the newsletter-name textbox.
    ''' </summary>
    Private _txt_Report_NewsletterName As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Newsletter-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_NewsletterName As Text
        Get
            Return _txt_Report_NewsletterName
        End Get
        Set(value As Text)
            ' Drops Nothing, like the other name setters.
            If value IsNot Nothing Then _txt_Report_NewsletterName = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the newsletter-description textbox, the last entry with a null-ignoring setter.
    ''' </summary>
    Private _txt_Report_NewsletterDescription As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Newsletter-Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_NewsletterDescription As Text
        Get
            Return _txt_Report_NewsletterDescription
        End Get
        Set(value As Text)
            ' The final guarded setter in the class. Every setter after this one stores Nothing as
            ' well.
            If value IsNot Nothing Then _txt_Report_NewsletterDescription = value
        End Set
    End Property

#End Region

#Region "Newsletter"

    ''' <summary>
    ''' Radio-button caption for filtering newsletter recipients by blacklist. It forms a pair with
    ''' the whitelist caption that follows.
    ''' </summary>
    Private _rad_Report_Newsletter_Filter_Blacklist As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Report - Newsletter - Filter - nach Blacklist")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Report_Newsletter_Filter_Blacklist As Text
        Get
            Return _rad_Report_Newsletter_Filter_Blacklist
        End Get
        Set(value As Text)
            ' Accepts Nothing, unlike the newsletter name and description setters above.
            _rad_Report_Newsletter_Filter_Blacklist = value
        End Set
    End Property

    ''' <summary>
    ''' Radio-button caption for filtering recipients by whitelist.
    ''' </summary>
    Private _rad_Report_Newsletter_Filter_Whitelist As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Report - Newsletter - Filter - nach Whitelist")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Report_Newsletter_Filter_Whitelist As Text
        Get
            Return _rad_Report_Newsletter_Filter_Whitelist
        End Get
        Set(value As Text)
            _rad_Report_Newsletter_Filter_Whitelist = value
        End Set
    End Property

    ''' <summary>
    ''' Radio-button caption that, per its Description, sends the newsletter on the next run. The
    ''' name says Directly, but the help text describes the next run.
    ''' </summary>
    Private _rad_Report_Newsletter_Send_Directly As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Report - Newsletter - Senden - beim nächsten Lauf")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Report_Newsletter_Send_Directly As Text
        Get
            Return _rad_Report_Newsletter_Send_Directly
        End Get
        Set(value As Text)
            ' Unguarded setter, so the caption can be reset to Nothing.
            _rad_Report_Newsletter_Send_Directly = value
        End Set
    End Property

    ''' <summary>
    ''' Radio-button caption for sending the newsletter from a given date.
    ''' </summary>
    Private _rad_Report_Newsletter_Send_Date As Text
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Report - Newsletter - Senden - ab Datum")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Report_Newsletter_Send_Date As Text
        Get
            Return _rad_Report_Newsletter_Send_Date
        End Get
        Set(value As Text)
            ' Stores any value, including Nothing.
            _rad_Report_Newsletter_Send_Date = value
        End Set
    End Property

#End Region

#Region "Newsletter - Messageboxen - Testversand"

    ''' <summary>
    ''' Message-box text for a missing or invalid test mail address. This property and the three
    ''' that follow carry only Category and Description and no DesignerSerializationVisibility, so
    ''' the default visibility applies to them.
    ''' </summary>
    Private _msg_Report_Newsletter_NoTestMailAddress As String
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein für eine fehlende oder ungültige Mailadresse beim Newsletter Testversand." & vbNewLine & "#return# für Umbruch")>
    Public Overridable Property msg_Report_Newsletter_NoTestMailAddress As String
        Get
            Return _msg_Report_Newsletter_NoTestMailAddress
        End Get
        Set(value As String)
            ' No null check, so assigning Nothing leaves the message empty for the next reader.
            _msg_Report_Newsletter_NoTestMailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Message-box text for a fixed-date send that has no date. Its only listed placeholder is
    ''' #return#.
    ''' </summary>
    Private _msg_Report_Newsletter_NoFixDate As String
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein für ein fehlendes Datum zum Fixversand." & vbNewLine & "#return# für Umbruch")>
    Public Overridable Property msg_Report_Newsletter_NoFixDate As String
        Get
            Return _msg_Report_Newsletter_NoFixDate
        End Get
        Set(value As String)
            _msg_Report_Newsletter_NoFixDate = value
        End Set
    End Property

    ''' <summary>
    ''' Message-box text for exceeding the record count allowed in a test send. Its Description
    ''' lists #maxcount# alongside #return#. A stored "Höchstens #maxcount# Datensätze" comes back
    ''' unchanged, so the caller must insert the actual limit.
    ''' </summary>
    Private _msg_Report_Newsletter_RecordCountTooLarge As String
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein für die überschreitung der im Testversand festgelegten Datensätze." & vbNewLine &
                                       "#return# für Umbruch" & vbNewLine &
                                       "#maxcount# für maximale Anzahl")>
    Public Overridable Property msg_Report_Newsletter_RecordCountTooLarge As String
        Get
            ' Returns the text with #maxcount# still in it, because no substitution happens in
            ' this getter.
            Return _msg_Report_Newsletter_RecordCountTooLarge
        End Get
        Set(value As String)
            _msg_Report_Newsletter_RecordCountTooLarge = value
        End Set
    End Property

    ''' <summary>
    ''' Message-box text whose Description lists the same #return# and #maxcount# placeholders as
    ''' the record-count message.
    ''' </summary>
    Private _msg_Report_Newsletter_Demo As String
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box ein für die überschreitung der im Testversand festgelegten Datensätze." & vbNewLine &
                                       "#return# für Umbruch" & vbNewLine &
                                       "#maxcount# für maximale Anzahl")>
    Public Overridable Property msg_Report_Newsletter_Demo As String
        Get
            Return _msg_Report_Newsletter_Demo
        End Get
        Set(value As String)
            ' Plain store with no guard, like the other newsletter message strings.
            _msg_Report_Newsletter_Demo = value
        End Set
    End Property

#End Region

#Region "Document-PaymentPraxtice (DTA)"

    ''' <summary>
    ''' Caption object for the payment-practice button. It is a TextType, yet its setter has no null
    ''' guard, unlike the report-family buttons.
    ''' </summary>
    Private _btn_Main_Document_PaymentPractice As TextType
    <System.ComponentModel.Category("Main_Document_PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Zahlung-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_PaymentPractice As TextType
        Get
            Return _btn_Main_Document_PaymentPractice
        End Get
        Set(value As TextType)
            ' Assigning Nothing here clears the caption. For example, caption P followed by
            ' Nothing makes the getter return Nothing, whereas the report buttons would keep their
            ' caption.
            _btn_Main_Document_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' Label text for the bank connection on the payment-practice screen. Its Description ties the
    ''' bank connection to the DTA payment mode.
    ''' </summary>
    Private _lbl_Main_Document_PaymentPractice_BankConnection As Text
    <System.ComponentModel.Category("Main_Document_PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zahlung-Art - Bankverbindung (bei DTA)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_PaymentPractice_BankConnection As Text
        Get
            Return _lbl_Main_Document_PaymentPractice_BankConnection
        End Get
        Set(value As Text)
            _lbl_Main_Document_PaymentPractice_BankConnection = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the bank-connection textbox that sits next to the label above.
    ''' </summary>
    Private _txt_Main_Document_PaymentPractice_BankConnection As Text
    <System.ComponentModel.Category("Main_Document_PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Zahlung-Art - Bankverbindung (bei DTA)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_PaymentPractice_BankConnection As Text
        Get
            Return _txt_Main_Document_PaymentPractice_BankConnection
        End Get
        Set(value As Text)
            ' Unguarded setter, matching the label.
            _txt_Main_Document_PaymentPractice_BankConnection = value
        End Set
    End Property

#End Region


#Region "Programm - Info - CS-Infos"

#Region "Label"

    ''' <summary>
    ''' Main headline label of the info screen, and the first of six Text labels in the CS_Info
    ''' category.
    ''' </summary>
    Private _lbl_CS_Info_Headline As Text
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'CS-Info - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CS_Info_Headline As Text
        Get
            Return _lbl_CS_Info_Headline
        End Get
        Set(value As Text)
            ' Accepts Nothing, as every CS_Info setter does, so none of these labels is protected
            ' against clearing.
            _lbl_CS_Info_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Section headline for EXE files in the info listing.
    ''' </summary>
    Private _lbl_CS_Info_FileExe_Headline As Text
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'CS-Info - Überschrift - Datei-Type EXE' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CS_Info_FileExe_Headline As Text
        Get
            Return _lbl_CS_Info_FileExe_Headline
        End Get
        Set(value As Text)
            _lbl_CS_Info_FileExe_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Section headline for DLL files.
    ''' </summary>
    Private _lbl_CS_Info_FileDll_Headline As Text
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'CS-Info - Überschrift - Datei-Type DLL' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CS_Info_FileDll_Headline As Text
        Get
            Return _lbl_CS_Info_FileDll_Headline
        End Get
        Set(value As Text)
            _lbl_CS_Info_FileDll_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Section headline for CS-Style files.
    ''' </summary>
    Private _lbl_CS_Info_FileCsStyle_Headline As Text
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'CS-Info - Überschrift - Datei-Type CS-Style' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CS_Info_FileCsStyle_Headline As Text
        Get
            Return _lbl_CS_Info_FileCsStyle_Headline
        End Get
        Set(value As Text)
            _lbl_CS_Info_FileCsStyle_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Section headline for files that fit none of the other types.
    ''' </summary>
    Private _lbl_CS_Info_FileOther_Headline As Text
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'CS-Info - Überschrift - Datei-Type Sonstige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CS_Info_FileOther_Headline As Text
        Get
            Return _lbl_CS_Info_FileOther_Headline
        End Get
        Set(value As Text)
            _lbl_CS_Info_FileOther_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Section headline for the database information part of the screen.
    ''' </summary>
    Private _lbl_CS_Info_Data_Headline As Text
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'CS-Info - Überschrift - Datenbankinformation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CS_Info_Data_Headline As Text
        Get
            Return _lbl_CS_Info_Data_Headline
        End Get
        Set(value As Text)
            _lbl_CS_Info_Data_Headline = value
        End Set
    End Property

#End Region

#Region "List-View-Columns"

    ''' <summary>
    ''' Column header for the file name. The list-view headers are plain Strings rather than Text
    ''' objects, so each one holds only the caption characters.
    ''' </summary>
    Private _lsv_clm_CS_Info_Filename As String
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Dateiname' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_Filename As String
        Get
            Return _lsv_clm_CS_Info_Filename
        End Get
        Set(value As String)
            ' Stores any string, including Nothing, which leaves the column with no header text.
            _lsv_clm_CS_Info_Filename = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the file type.
    ''' </summary>
    Private _lsv_clm_CS_Info_Filetype As String
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Datei-Typ' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_Filetype As String
        Get
            Return _lsv_clm_CS_Info_Filetype
        End Get
        Set(value As String)
            _lsv_clm_CS_Info_Filetype = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the file version.
    ''' </summary>
    Private _lsv_clm_CS_Info_FileVersion As String
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Datei-Version' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_FileVersion As String
        Get
            Return _lsv_clm_CS_Info_FileVersion
        End Get
        Set(value As String)
            _lsv_clm_CS_Info_FileVersion = value
        End Set
    End Property

    Private _lsv_clm_CS_Info_FileSize As String
    ''' <summary>
    ''' Column header for file size. Its Description names KB as the unit, but the property holds
    ''' only the header text and converts no sizes.
    ''' </summary>
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Datei-Größe (KB)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_FileSize As String
        Get
            Return _lsv_clm_CS_Info_FileSize
        End Get
        Set(value As String)
            _lsv_clm_CS_Info_FileSize = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the file creation date.
    ''' </summary>
    Private _lsv_clm_CS_Info_FileCreate As String
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Datei erstellt am' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_FileCreate As String
        Get
            Return _lsv_clm_CS_Info_FileCreate
        End Get
        Set(value As String)
            _lsv_clm_CS_Info_FileCreate = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the file modification date.
    ''' </summary>
    Private _lsv_clm_CS_Info_FileEdit As String
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Datei geändert am' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_FileEdit As String
        Get
            Return _lsv_clm_CS_Info_FileEdit
        End Get
        Set(value As String)
            _lsv_clm_CS_Info_FileEdit = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the table name in the database part of the info screen.
    ''' </summary>
    Private _lsv_clm_CS_Info_Data_TableName As String
    <System.ComponentModel.Category("CS_Info")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'CS-Info - Daten - Tabellenname' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CS_Info_Data_TableName As String
        Get
            Return _lsv_clm_CS_Info_Data_TableName
        End Get
        Set(value As String)
            ' Plain assignment, like every other list-view header setter.
            _lsv_clm_CS_Info_Data_TableName = value
        End Set
    End Property

#End Region

#End Region

End Class
