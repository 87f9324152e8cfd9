' Holds editable captions for several screens as auto-implemented, Overridable properties of the
' partial LanguageOptions class. The screens are the main-agreement report filter, the maintenance
' screens for customers with no distributor, agent or association assignment, the contact-person
' additional-info search filter, and two account-statement buttons. Each property carries the same
' three System.ComponentModel attributes. Category groups it in a property grid, Description
' supplies the German help text shown for it, and DesignerSerializationVisibility.Content makes
' designer serialization write the contents of the value instead of the reference. Every btn
' property is typed TextType, every lbl, txt and chk property is typed Text, and the cbi and msg
' members are plain String. No property has an initializer or accessor logic, so each starts at
' its type's default value until it is assigned, and Overridable lets a derived class replace any
' accessor.
Partial Public Class LanguageOptions : Implements iLanguage_KanBan

#Region "Properties - Report - Filter - 09-2023"


    ''' <summary>
    ''' Caption of the end-date label in the agreement-data search selection. The Category string
    ''' "Report_MainAgreement" is shared by every member up to the combo-box item, so a property
    ''' grid lists these members together.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - End-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_MainAgreement_Filter_EndDate As Text

    ''' <summary>
    ''' Label caption for the agreement name. The matching text-field caption is
    ''' txt_Report_MainAgreement_Filter_Name further down, and both names differ only in their
    ''' prefix.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - vertrag-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_MainAgreement_Filter_Name As Text

    ''' <summary>
    ''' Label caption for the agreement number, paired by name with
    ''' txt_Report_MainAgreement_Filter_Number.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - Vertrag-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_MainAgreement_Filter_Number As Text

    ''' <summary>
    ''' Label caption for the agreement info field, paired by name with
    ''' txt_Report_MainAgreement_Filter_Info.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - Vertrag-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_MainAgreement_Filter_Info As Text

    ''' <summary>
    ''' Label caption for the cancelled-agreement criterion. Its description says "Vertrag
    ''' gekündigt", and the two chk_..._Quit captions below cover the yes and no choices.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - Vertrag gekündigt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_MainAgreement_Filter_Quit As Text

    ''' <summary>
    ''' Label caption for the agreement-lock criterion. No txt or chk property in this region
    ''' carries the Lock suffix.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - Vertragssperre' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_MainAgreement_Filter_Lock As Text

    ''' <summary>
    ''' Caption of the lower bound of the start-date range. Its description reads "Start-Datum von",
    ''' and together with StartDateTo it brackets one interval.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - VertragsDaten - Start-Datum von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_MainAgreement_Filter_StartDateFrom As Text

    ''' <summary>
    ''' Upper bound of the start-date range, "bis" in the description. Keep the From and To names
    ''' and texts in step if one of them is renamed.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - VertragsDaten - Start-Datum bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_MainAgreement_Filter_StartDateTo As Text

    ''' <summary>
    ''' Lower bound of the end-date range, built the same way as the start-date pair above.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - VertragsDaten - End-Datum von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_MainAgreement_Filter_EndDateFrom As Text

    ''' <summary>
    ''' Upper bound of the end-date range. The end-date criterion thus has a label, two bound fields
    ''' and the chk_Report_MainAgreement_Filter_EndDate checkbox caption.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - VertragsDaten - End-Datum bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_MainAgreement_Filter_EndDateTo As Text

    ''' <summary>
    ''' Text-field caption for the agreement name. It is typed Text like the labels, although the
    ''' description speaks of a text field rather than a label.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - VertragsDaten - Vertrag-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_MainAgreement_Filter_Name As Text

    ''' <summary>
    ''' Text-field caption for the agreement number.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - VertragsDaten - Vertrag-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_MainAgreement_Filter_Number As Text

    ''' <summary>
    ''' Text-field caption for the agreement info.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - VertragsDaten - Vertrag-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_MainAgreement_Filter_Info As Text

    ''' <summary>
    ''' Checkbox caption that its description calls the start-date query. It belongs by name with
    ''' the StartDateFrom and StartDateTo captions.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - VertragsDaten - Start-Datum Abfrage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_MainAgreement_Filter_StartDate As Text

    ''' <summary>
    ''' Checkbox caption for the end-date query, belonging by name with the EndDateFrom and
    ''' EndDateTo captions.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - VertragsDaten - End-Datum Abfrage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_MainAgreement_Filter_EndDate As Text

    ''' <summary>
    ''' Checkbox caption for querying cancelled agreements. It is the "yes" half of the Quit pair.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - VertragsDaten - Abfrage nach gekündigten Verträgen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_MainAgreement_Filter_QuitYes As Text

    ''' <summary>
    ''' Checkbox caption for querying agreements that are not cancelled, the "no" half of the Quit
    ''' pair.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - VertragsDaten - Abfrage nach ungekündigten Verträgen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_MainAgreement_Filter_QuitNo As Text

    ''' <summary>
    ''' Typed String rather than Text, so it holds the caption of a single combo-box item directly.
    ''' The description places that item in the agreement-list report area.
    ''' </summary>
    <System.ComponentModel.Category("Report_MainAgreement")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für ein Combo-Box Item im Bereich 'Report - Vertragslisten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cbi_Report_MainAgreement As String


#End Region

#Region "Properties - Maintenance Missing Distributor Membership In Customer 09-2023"

    ''' <summary>
    ''' Button caption for showing the list of customers without an assignment. Its Category
    ''' switches to "Maintenance", which the following members up to the region end share.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Datenpflege - Fehlende Kundenzugehörigkeit - Zeige Kundenlistung ohne Zuordnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Maintenance_ShowList As TextType


    ''' <summary>
    ''' Button caption for running the data maintenance on the listed records. Its result message is
    ''' msg_Maintenance_MissingDistributorMembershipInCustomer_MessageDone.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Datenpflege - Fehlende Kundenzugehörigkeit - Pflege Daten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Maintenance_MaintenanceData As TextType

    ''' <summary>
    ''' Headline label for customers missing a distributor assignment. The next two properties
    ''' repeat the pattern for agents and associations, although the region title names only
    ''' distributors.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Fehlende Lieferantzugehörigkeit der Kunden - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Maintenance_MissingDistributorMembershipInCustomer_Headline As Text


    ''' <summary>
    ''' Headline label for customers missing an agent assignment.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Fehlende Vertreterzugehörigkeit der Kunden - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Maintenance_MissingAgentMembershipInCustomer_Headline As Text

    ''' <summary>
    ''' Headline label for customers missing an association assignment. The description contains a
    ''' doubled space, which only affects the help text shown for the property.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Fehlende Verbandzugehörigkeit  der Kunden - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Maintenance_MissingAssociationMembershipInCustomer_Headline As Text

    ''' <summary>
    ''' Info label for the distributor case. The Description is joined with vbNewLine, which the
    ''' compiler can fold into a single attribute constant. Per that description, #return# marks a
    ''' line break and #anzahl# the count of unassigned customers. With 12 such customers, a text
    ''' "#anzahl# Kunden#return#ohne Lieferant" is meant to read "12 Kunden" followed by a new line
    ''' "ohne Lieferant".
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Fehlende Kundenzugehörigkeit der Lieferanten - Info' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch | #anzahl#  für Anzahl der nicht zugeordneten Kunden")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Maintenance_MissingDistributorMembershipInCustomer_Info As Text

    ''' <summary>
    ''' Info label for the agent case. It uses the same #return# and #anzahl# placeholders as the
    ''' distributor info label, so texts can be written alike for all three cases.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Fehlende Kundenzugehörigkeit der Vertreter - Info' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch | #anzahl#  für Anzahl der nicht zugeordneten Kunden")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Maintenance_MissingAgentMembershipInCustomer_Info As Text

    ''' <summary>
    ''' Info label for the association case, with the same placeholder convention.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenpflege - Fehlende Kundenzugehörigkeit der Verbände - Info' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch | #anzahl#  für Anzahl der nicht zugeordneten Kunden")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Maintenance_MissingAssociationMembershipInCustomer_Info As Text

    ''' <summary>
    ''' Plain String message shown after maintenance is done. Its description names three counts.
    ''' For example, with 10 records, 7 selected, 6 saved and 1 failing, the text should show
    ''' #AnzahlOk# as 6, #AnzahlError# as 1 and #AnzahlÜbergangen# as 3. The last placeholder
    ''' contains "Ü", so any text using it must spell it exactly that way.
    ''' </summary>
    <System.ComponentModel.Category("Maintenance")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenpflege - Fehlende Kundenzugehörigkeit - Pflege durchgeführt' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch | #AnzahlOk#  für Anzahl der korrekt gepflegten Datensätze | #AnzahlError#  für Anzahl der nicht gepflegten Datensätze | #AnzahlÜbergangen#  für Anzahl der nicht ausgewählten und somit übergangenen Datensätze")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Maintenance_MissingDistributorMembershipInCustomer_MessageDone As String


#End Region

#Region "Properties - Report Search Filter Ansprechpartner AdditionalInfo - 09/2023"

    ''' <summary>
    ''' Button caption for the contact-person additional-info filter in the report search. The
    ''' Category switches to "Report_Search_Filter_ContactPersonAdditionalInfo", which the following
    ''' members share except the last one in the region.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Report_Search_Filter_ContactPersonAdditionalInfo As TextType

    ''' <summary>
    ''' Headline label of the contact-person additional-info filter.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Search_Filter_ContactPersonAdditionalInfo_Headline As Text

    ''' <summary>
    ''' Label caption for the partner-since date, paired with the SinceFrom and SinceTo field
    ''' captions and the chk_..._Since checkbox caption below.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Partner seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Search_Filter_ContactPersonAdditionalInfo_Since As Text

    ''' <summary>
    ''' Label caption for the contact-person category criterion.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Search_Filter_ContactPersonAdditionalInfo_Category As Text

    ''' <summary>
    ''' Label caption for the pass number criterion.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Passnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Search_Filter_ContactPersonAdditionalInfo_PassNumber As Text

    ''' <summary>
    ''' Label caption for the password criterion. Its matching text-field property is spelled
    ''' PassWord.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Search_Filter_ContactPersonAdditionalInfo_Password As Text

    ''' <summary>
    ''' Lower bound of the partner-since range, "von" in the description.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Partner seit - von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Search_Filter_ContactPersonAdditionalInfo_SinceFrom As Text

    ''' <summary>
    ''' Upper bound of the partner-since range, "bis" in the description.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Partner seit - bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Search_Filter_ContactPersonAdditionalInfo_SinceTo As Text

    ''' <summary>
    ''' Text-field caption for the category criterion.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Search_Filter_ContactPersonAdditionalInfo_Category As Text

    ''' <summary>
    ''' Text-field caption for the pass number criterion.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Passnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Search_Filter_ContactPersonAdditionalInfo_PassNumber As Text

    ''' <summary>
    ''' Spelled PassWord, unlike the label's Password. VB identifiers are case-insensitive in
    ''' source, but name lookups such as reflection's GetProperty are case-sensitive by default, so
    ''' string keys must match this exact spelling.
    ''' </summary>
    <System.ComponentModel.Category("Report_Search_Filter_ContactPersonAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Search_Filter_ContactPersonAdditionalInfo_PassWord As Text

    ''' <summary>
    ''' Checkbox caption for the partner-since criterion. Its Category is "Search", so a property
    ''' grid shows it apart from the rest of this region's members.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Report - Suche - Filter - Ansprechpartner - Zusatzinfo - Partner seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Search_Filter_ContactPersonAdditionalInfo_Since As Text

#End Region

#Region "Main - AccountStatement 13-06-2024"

    ''' <summary>
    ''' Button caption for the account statement under the main document area. Its Category
    ''' "Main_AccountStatement" is shared only with the next property.
    ''' </summary>
    <System.ComponentModel.Category("Main_AccountStatement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Beleg - Kontoauszug (Faktura)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AccountStatement As TextType

    ''' <summary>
    ''' Button caption for the billing order output. It is typed TextType like every other button
    ''' caption in this class section.
    ''' </summary>
    <System.ComponentModel.Category("Main_AccountStatement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Beleg - Auftragsauszug (Faktura)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_OrderOutput_Billing As TextType


#End Region

End Class
