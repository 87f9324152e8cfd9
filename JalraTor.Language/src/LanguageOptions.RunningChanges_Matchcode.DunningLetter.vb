' Declares a set of overridable caption and message properties that a Windows Forms designer or
' PropertyGrid can edit. Each property carries a Category attribute, which sets the group heading
' it appears under, and a German Description attribute, which fills the help pane. The captions
' cover taxation-type radio buttons, a delete message, the running matchcode-change screen,
' dunning-status list entries and report search-filter fields. All properties except one are
' Text-typed auto-properties marked for Content serialization. The one String property reads and
' writes a private backing field. No property holds logic, and none depends on another being set
' first.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
    <System.ComponentModel.Category("Main_Licence_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Lizenz - Zusatzinfo - FiBu - Versteuerung-Art - I = Ist-Versteuerung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Licence_AdditionalInfo_TaxationType_I As Text

    ''' <summary>
    ''' This property shares the exact Category string "Main_Licence_AdditionalInfo" with the I, P
    ''' and K options, so a PropertyGrid lists all four under one heading. Editing the string on
    ''' only one of them moves that property into a separate group.
    ''' </summary>
    <System.ComponentModel.Category("Main_Licence_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Lizenz - Zusatzinfo - FiBu - Versteuerung-Art - S = Soll-Versteuerung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Licence_AdditionalInfo_TaxationType_S As Text

    <System.ComponentModel.Category("Main_Licence_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Lizenz - Zusatzinfo - FiBu - Versteuerung-Art - P = Pauschalierung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Licence_AdditionalInfo_TaxationType_P As Text

    ''' <summary>
    ''' The caption for the K code is the last of the four taxation options, and its attributes
    ''' match the other three exactly.
    ''' </summary>
    <System.ComponentModel.Category("Main_Licence_AdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Lizenz - Zusatzinfo - FiBu - Versteuerung-Art - K = keine Umsatzsteuerrechnung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Licence_AdditionalInfo_TaxationType_K As Text

    ''' <summary>
    ''' Unlike the Text captions, this property is a plain String with explicit accessors. It has no
    ''' DesignerSerializationVisibility attribute, so the default Visible applies and the designer
    ''' serializes the string value itself. Its Category "MainAdditionalInfo" is not the same string
    ''' as "Main_Licence_AdditionalInfo" above, so it appears under its own heading.
    ''' </summary>
    <System.ComponentModel.Category("MainAdditionalInfo"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für das Löschen von Haupt-Zusatzinformation ein.")>
    Public Overridable Property Message_Main_Licence_AdditionalInfo_Delete As String
        Get
            ' The getter returns the backing field as stored, with no default or fallback.
            ' Whatever was last assigned reaches callers unchanged, including Nothing or an empty
            ' string.
            Return Message_Main_Licence_AdditionalInfo_Delete_Private
        End Get
        Set(value As String)
            ' The setter stores the value without checks or trimming. Because the property is
            ' Overridable, a derived class that overrides it can replace both accessors, and the
            ' private field is then no longer read or written through this property.
            Message_Main_Licence_AdditionalInfo_Delete_Private = value
        End Set
    End Property

#Region "Change fortlaufend/Change of RunningChanges"

    ''' <summary>
    ''' The RunningChanges_Matchcode group starts here. It holds the captions for the screen that
    ''' changes the matchcode according to a preset, beginning with that screen's headline.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Matchcode_Headline As Text

    ''' <summary>
    ''' InfoNone and Info are separate captions. According to their Descriptions, InfoNone is the
    ''' text for the state with no selection, while Info is the general information text.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Info ohne Auswahl' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Matchcode_InfoNone As Text

    ''' <summary>
    ''' This is the general info caption, the counterpart of InfoNone, and it sits in the same
    ''' Category so both show side by side.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Info' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Matchcode_Info As Text

    ''' <summary>
    ''' This is the caption naming the matchcode preset itself, shown next to the selection and
    ''' count fields below.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode Voreinstellung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Matchcode_Matchcode As Text

    ''' <summary>
    ''' This caption labels the separator character placed between the entries, as its Description
    ''' states.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Trenner zwischen den Einträgen' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Matchcode_SpecialCharacter As Text

    ''' <summary>
    ''' This property's Category is "RunningChanges_InfoTooMuchCharacter", not
    ''' "RunningChanges_Matchcode". A PropertyGrid therefore shows it in a group of its own, apart
    ''' from the other matchcode captions. Its Description ties it to the info text shown when too
    ''' many characters are used.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_InfoTooMuchCharacter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Info - zu viele Zeichen' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Matchcode_InfoTooMuchCharacter As Text

    ''' <summary>
    ''' The next ten properties form five numbered pairs, and both members of a pair share the same
    ''' number. For example, TextSection2 captions the second selection and TextCount2 captions the
    ''' number of characters for that same second selection. Renumbering or reordering must keep
    ''' each Section and Count pair aligned.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Auswahl 1' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextSection1 As Text

    ''' <summary>
    ''' This is the character-count caption paired with selection 1.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Anzahl der Zeichen für die Auswahl 1' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextCount1 As Text

    ''' <summary>
    ''' This is the caption for selection 2, paired with TextCount2.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Auswahl 2' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextSection2 As Text

    ''' <summary>
    ''' This is the character-count caption paired with selection 2.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Anzahl der Zeichen für die Auswahl 2' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextCount2 As Text

    ''' <summary>
    ''' This is the caption for selection 3, paired with TextCount3.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Auswahl 3' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextSection3 As Text

    ''' <summary>
    ''' This is the character-count caption paired with selection 3.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Anzahl der Zeichen für die Auswahl 3' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextCount3 As Text

    ''' <summary>
    ''' This is the caption for selection 4, paired with TextCount4.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Auswahl 4' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextSection4 As Text

    ''' <summary>
    ''' This is the character-count caption paired with selection 4.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Anzahl der Zeichen für die Auswahl 4' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextCount4 As Text

    ''' <summary>
    ''' This is the caption for selection 5, the last numbered selection, paired with TextCount5.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Auswahl 5' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextSection5 As Text

    ''' <summary>
    ''' This is the character-count caption for selection 5 and closes the five Section and Count
    ''' pairs.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Matchcode"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Matchcode nach Voreinstellung - Matchcode - Anzahl der Zeichen für die Auswahl 5' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmb_RunningChanges_Matchcode_Matchcode_TextCount5 As Text

#End Region

#Region "Dunning Letter/Mahnschreiben"

    ''' <summary>
    ''' The DunningLetter group starts with the headline of the selection box. The ten lsv_itm_
    ''' properties that follow each supply the caption of one list-view item in that box.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Mahn-Status - Überschrift der Auswahlbox' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DunningLetter_SelectionBox_Headline As Text

    ''' <summary>
    ''' This list-view item caption is for the clarification-case status.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Klärungsfall' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_Clarification As Text

    ''' <summary>
    ''' This caption is for the statement-of-account status, which its Description calls a payment
    ''' reminder.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Kontoauszug (Zahlungserinnerung)' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_StatementOfAccount As Text

    ''' <summary>
    ''' The three numbered DunningLetter properties caption the first, second and third reminder
    ''' levels. The digit in the name matches the reminder number in the Description.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - 1. Mahnung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_DunningLetter1 As Text

    ''' <summary>
    ''' This is the caption for the second reminder level.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - 2. Mahnung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_DunningLetter2 As Text

    ''' <summary>
    ''' This is the caption for the third reminder level, the last numbered reminder.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - 3. Mahnung' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_DunningLetter3 As Text

    ''' <summary>
    ''' This caption is for the status in which the case has passed to a lawyer, per the
    ''' Description.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Rechtsanwalt' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_Advocat As Text

    ''' <summary>
    ''' This caption is for the debt-collection status.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Inkasso' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_Cashing As Text

    ''' <summary>
    ''' The Description labels this item "Titel", even though the property name ends in Section.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Titel' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_Section As Text

    ''' <summary>
    ''' This caption is for the status in which the amount has been written off.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Ausgebucht' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_BookedUp As Text

    ''' <summary>
    ''' This caption is for the installment-payer status and is the last item in the dunning list.
    ''' </summary>
    <System.ComponentModel.Category("DunningLetter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Ratenzahler' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_DunningLetter_InstallmentPayer As Text

#End Region

#Region "Report/Report"

    ''' <summary>
    ''' The ReportSearch_CustomerDistributorInfo group starts here. It holds the label captions of
    ''' the customer and supplier info search filter, beginning with its headline.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerDistributorInfo_SearchFilter_Headline As Text

    ''' <summary>
    ''' This is the label caption for the customer-since filter. The From and To text fields below
    ''' use it as their shared heading.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Kunde seit' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerDistributorInfo_SearchFilter_CustomerSince As Text

    ''' <summary>
    ''' According to the Description, this label refers to the supplier's customer number.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Kundennummer des Lieferanten' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerDistributorInfo_SearchFilter_CustomerNumber As Text

    ''' <summary>
    ''' This is the label caption for the category filter, matched by the txt_ Category property
    ''' further down.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Kategorie' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerDistributorInfo_SearchFilter_Category As Text

    ''' <summary>
    ''' This is the label for the lock-info filter. Unlike the other labels, it has no txt_ field
    ''' counterpart in this group.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Sperr-Info' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerDistributorInfo_SearchFilter_LockInfo As Text

    ''' <summary>
    ''' The txt_ properties use the Category "Report_CustomerDistributorInfo", without "Search". A
    ''' PropertyGrid therefore groups them apart from the matching labels above. CustomerSinceFrom
    ''' and CustomerSinceTo caption the lower and upper ends of the customer-since range.
    ''' </summary>
    <System.ComponentModel.Category("Report_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Lieferanteninfo - von Kunde seit' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerDistributorInfo_SearchFilter_CustomerSinceFrom As Text

    ''' <summary>
    ''' This is the caption for the upper end of the customer-since range, paired with
    ''' CustomerSinceFrom.
    ''' </summary>
    <System.ComponentModel.Category("Report_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Lieferanteninfo - bis Kunde seit' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerDistributorInfo_SearchFilter_CustomerSinceTo As Text

    ''' <summary>
    ''' This is the text-field caption for the customer number, paired with the label of the same
    ''' name above.
    ''' </summary>
    <System.ComponentModel.Category("Report_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Kundennummer' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerDistributorInfo_SearchFilter_CustomerNumber As Text

    ''' <summary>
    ''' This is the text-field caption for the category filter and the last property in the class.
    ''' It pairs with the category label.
    ''' </summary>
    <System.ComponentModel.Category("Report_CustomerDistributorInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Kategorie' ein."),
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerDistributorInfo_SearchFilter_Category As Text

#End Region

End Class
