' Holds one language's captions, tooltips and messages for the report search filter and the
' customer additional-info search panel, as overridable properties of the partial LanguageOptions
' class. Each property reads and writes its own backing field; none computes a value or reads
' another property, so the order of calls does not matter. The article-filter captions are Text
' objects whose setters ignore Nothing, while the checkbox, label and message entries are plain
' String values stored as given. Category and Description attributes group and explain each entry
' when the object is edited in a property grid, and derived language classes can override any of
' them.
Option Strict On
Option Explicit On 
Imports System.ComponentModel
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " ReportSearchFilter_Text_Properties "

    ''' <summary>
    ''' Category files this entry under the "Report_SearchFilter" group of a property grid, and
    ''' Description supplies the German help text shown there.
    ''' DesignerSerializationVisibility.Content makes the designer serializer write the members of
    ''' the nested Text object instead of treating it as a single value, so edits made inside the
    ''' object are persisted.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Beschreibung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_Description2() As Text
        Get
            ' The getter returns the stored Text reference itself, so a caller that changes
            ' members of the returned object changes the caption held here.
            Return _txt_Report_SearchFilter_Article_Description2
        End Get
        Set(ByVal value As Text)
            ' A Nothing value is silently ignored and the previous Text instance stays in place.
            ' For example, if a loader sets a caption and later assigns Nothing, the getter still
            ' returns the loaded caption. The null comparison compiles only because Text is a
            ' reference type.
            If value IsNot Nothing Then
                ' A non-null value replaces the stored reference outright. The incoming object is
                ' kept rather than copied, so later changes to it also show through this property.
                _txt_Report_SearchFilter_Article_Description2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same group, help text and content serialization as Description2; only the backing field and
    ''' the help text differ.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Beschreibung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_Description3() As Text
        Get
            Return _txt_Report_SearchFilter_Article_Description3
        End Get
        Set(ByVal value As Text)
            ' Because of this check, Description3 cannot be cleared through the property. A caller
            ' can only swap in another Text instance, and code that wants an empty caption has to
            ' pass a Text object with empty content.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Article_Description3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Description4 follows the same contract: reference returned as stored, content serialized by
    ''' the designer, and Nothing rejected by the setter.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Beschreibung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_Description4() As Text
        Get
            Return _txt_Report_SearchFilter_Article_Description4
        End Get
        Set(ByVal value As Text)
            ' Skipping Nothing here keeps the getter from returning a null reference after a bad
            ' assignment, provided a Text was stored at least once.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Article_Description4 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Description5 is the last of the numbered description captions in this group; each number has
    ''' its own field, so setting one never touches another.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Beschreibung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_Description5() As Text
        Get
            Return _txt_Report_SearchFilter_Article_Description5
        End Get
        Set(ByVal value As Text)
            ' Same null rule as the other Text setters: assigning Nothing leaves the current
            ' Description5 caption unchanged.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Article_Description5 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the article-number search field. It uses the same Text pattern as the
    ''' description captions, so designer edits go into the nested object's content.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_ArticleNumber() As Text
        Get
            Return _txt_Report_SearchFilter_Article_ArticleNumber
        End Get
        Set(ByVal value As Text)
            ' Ignoring Nothing means a partly filled language source cannot erase the
            ' article-number caption by assigning a missing value.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Article_ArticleNumber = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the supplier's article number. It is separate from the plain article-number
    ''' caption, so each language must set both.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Nummer des Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_ArticleNumberDistributor() As Text
        Get
            Return _txt_Report_SearchFilter_Article_ArticleNumberDistributor
        End Get
        Set(ByVal value As Text)
            ' As in every Text setter in this region, only a non-null reference is accepted.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Article_ArticleNumberDistributor = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the article-code search field. It is the last Text-typed entry here; every later
    ''' entry in this file is a plain String.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_ArticleCode() As Text
        Get
            Return _txt_Report_SearchFilter_Article_ArticleCode
        End Get
        Set(ByVal value As Text)
            ' A non-null Text replaces the stored article-code caption; a null one leaves it
            ' unchanged.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Article_ArticleCode = value
            End If
        End Set
    End Property

#End Region

#Region " ReportSearchFilter_Common_Properties_Checkbox "
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Nur Standard-Datensätze abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterMasterRecordsOnly_1Normal() As String
        Get
            ' The getter returns the String exactly as stored, with no fallback. If nothing was
            ' ever assigned, callers get the field's current value and should be ready for
            ' Nothing.
            Return CheckBox_Report_SearchFilterMasterRecordsOnly_1Normal_Private
        End Get
        Set
            ' Unlike the Text captions, this setter has no guard. Nothing, an empty string or
            ' whitespace is stored and later returned unchanged.
            CheckBox_Report_SearchFilterMasterRecordsOnly_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip partner of the master-records-only caption. The two values live in separate fields,
    ''' so setting the caption never fills in the tooltip, and a language has to supply both.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Nur Standard-Datensätze abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterMasterRecordsOnly_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterMasterRecordsOnly_3ToolTipNormal_Private
        End Get
        Set
            ' Stored verbatim; this class does no trimming, formatting or length check on tooltip
            ' text.
            CheckBox_Report_SearchFilterMasterRecordsOnly_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kunden-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterCustomerData_1Normal() As String
        Get
            ' Caption of the checkbox for searching by customer data. The _1Normal suffix marks
            ' the caption and _3ToolTipNormal marks its tooltip, a naming pair used by every
            ' checkbox in this region.
            Return CheckBox_Report_SearchFilterCustomerData_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterCustomerData_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the customer-data checkbox. It shares the Report_SearchFilter category, so a
    ''' property grid lists it next to its caption.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kunden-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterCustomerData_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterCustomerData_3ToolTipNormal_Private
        End Get
        Set
            ' Assignment is direct, so the last value written wins; nothing here prevents or
            ' records repeated assignments.
            CheckBox_Report_SearchFilterCustomerData_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Lieferant-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterDistributorData_1Normal() As String
        Get
            ' Caption of the supplier-data checkbox. It has its own field and its own Description,
            ' independent of the customer-data pair.
            Return CheckBox_Report_SearchFilterDistributorData_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterDistributorData_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the supplier-data checkbox; clearing it to Nothing is allowed and is stored as
    ''' given.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Lieferant-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterDistributorData_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterDistributorData_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterDistributorData_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Vertreter-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterAgentData_1Normal() As String
        Get
            ' Caption of the checkbox for searching by sales-representative data, following the
            ' same caption and tooltip scheme.
            Return CheckBox_Report_SearchFilterAgentData_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterAgentData_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip text for the representative-data checkbox, kept apart from its caption so a
    ''' translation can use longer wording here.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Vertreter-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterAgentData_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterAgentData_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterAgentData_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Verband-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterAssociationData_1Normal() As String
        Get
            ' Caption of the checkbox for searching by association data.
            Return CheckBox_Report_SearchFilterAssociationData_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterAssociationData_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the association-data checkbox; being Overridable, a derived language class can
    ''' return fixed text instead of the stored field.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Verband-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterAssociationData_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterAssociationData_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterAssociationData_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Mitarbeiter-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterUserData_1Normal() As String
        Get
            ' Caption of the checkbox for searching by employee data.
            Return CheckBox_Report_SearchFilterUserData_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterUserData_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the employee-data checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Mitarbeiter-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterUserData_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterUserData_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterUserData_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Hersteller-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterProducerData_1Normal() As String
        Get
            ' Caption of the checkbox for searching by manufacturer data.
            Return CheckBox_Report_SearchFilterProducerData_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterProducerData_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the manufacturer-data checkbox; the setter accepts any String, including
    ''' Nothing.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Hersteller-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterProducerData_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterProducerData_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterProducerData_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Objekt-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterObjectData_1Normal() As String
        Get
            ' Caption of the checkbox for searching by object data.
            Return CheckBox_Report_SearchFilterObjectData_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterObjectData_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the object-data checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Objekt-Daten' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterObjectData_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterObjectData_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterObjectData_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach markierte Datensätze' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterMarkingTrue_1Normal() As String
        Get
            ' Caption of the checkbox for marked records. The matching unmarked-records checkbox
            ' below has its own strings, so the two texts are translated independently.
            Return CheckBox_Report_SearchFilterMarkingTrue_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterMarkingTrue_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the marked-records checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach markierte Datensätze' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterMarkingTrue_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterMarkingTrue_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterMarkingTrue_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach nicht markierte Datensätze' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterMarkingFalse_1Normal() As String
        Get
            ' Caption of the checkbox for records that are not marked. Nothing here ties it to the
            ' marked-records checkbox; each string is stored on its own.
            Return CheckBox_Report_SearchFilterMarkingFalse_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterMarkingFalse_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the unmarked-records checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach nicht markierte Datensätze' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterMarkingFalse_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterMarkingFalse_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterMarkingFalse_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard E-Mail-Adresse abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionLetterWithoutEMail_1Normal() As String
        Get
            ' Caption of the checkbox that limits a serial letter query to addresses without a
            ' standard e-mail address.
            Return CheckBox_Report_SearchFilterSerialFunctionLetterWithoutEMail_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionLetterWithoutEMail_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the letter-without-e-mail checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard E-Mail-Adresse abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionLetterWithoutEMail_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterSerialFunctionLetterWithoutEMail_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionLetterWithoutEMail_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard Fax-Nummer abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionLetterWithoutFax_1Normal() As String
        Get
            ' Caption of the checkbox that limits a serial letter query to addresses without a
            ' standard fax number.
            Return CheckBox_Report_SearchFilterSerialFunctionLetterWithoutFax_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionLetterWithoutFax_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the letter-without-fax checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard Fax-Nummer abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionLetterWithoutFax_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterSerialFunctionLetterWithoutFax_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionLetterWithoutFax_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Nur Adressen mit Standard E-Mail-Adresse abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionEMailWithStandardEMail_1Normal() As String
        Get
            ' Caption of the checkbox that limits a serial e-mail query to addresses that have a
            ' standard e-mail address.
            Return CheckBox_Report_SearchFilterSerialFunctionEMailWithStandardEMail_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionEMailWithStandardEMail_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the e-mail-with-standard-e-mail checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Nur Adressen mit Standard E-Mail-Adresse abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionEMailWithStandardEMail_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterSerialFunctionEMailWithStandardEMail_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionEMailWithStandardEMail_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard Fax-Nummer abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionEMailWithoutFax_1Normal() As String
        Get
            ' Caption of the e-mail function's without-fax checkbox. Its Description text matches
            ' the letter function's without-fax entry, so in a property grid the two are told
            ' apart by property name.
            Return CheckBox_Report_SearchFilterSerialFunctionEMailWithoutFax_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionEMailWithoutFax_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the e-mail function's without-fax checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard Fax-Nummer abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionEMailWithoutFax_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterSerialFunctionEMailWithoutFax_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionEMailWithoutFax_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Nur Adressen mit Standard Fax-Nummer abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionFaxWithStandardFax_1Normal() As String
        Get
            ' Caption of the checkbox that limits a serial fax query to addresses that have a
            ' standard fax number.
            Return CheckBox_Report_SearchFilterSerialFunctionFaxWithStandardFax_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionFaxWithStandardFax_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the fax-with-standard-fax checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Nur Adressen mit Standard Fax-Nummer abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionFaxWithStandardFax_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterSerialFunctionFaxWithStandardFax_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionFaxWithStandardFax_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard E-Mail-Adresse abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionFaxWithoutEMail_1Normal() As String
        Get
            ' Caption of the fax function's without-e-mail checkbox. Its Description matches the
            ' letter function's without-e-mail entry, so it is identified by its property name.
            Return CheckBox_Report_SearchFilterSerialFunctionFaxWithoutEMail_1Normal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionFaxWithoutEMail_1Normal_Private = Value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the fax function's without-e-mail checkbox.
    ''' </summary>
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Nur Adressen ohne Standard E-Mail-Adresse abfragen' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterSerialFunctionFaxWithoutEMail_3ToolTipNormal() As String
        Get
            Return CheckBox_Report_SearchFilterSerialFunctionFaxWithoutEMail_3ToolTipNormal_Private
        End Get
        Set
            CheckBox_Report_SearchFilterSerialFunctionFaxWithoutEMail_3ToolTipNormal_Private = Value
        End Set
    End Property

#End Region

#Region " ReportSearchFilter_CommonMessages "
    '' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Nachricht für das Löschen von Listen/Dokumente ein.")>
    Public Overridable Property Message_ReportDelete() As String
        Get
            ' Message text for deleting lists or documents. It is returned verbatim; the property
            ' adds no formatting or substitution.
            Return Message_ReportDelete_Private
        End Get
        Set
            Message_ReportDelete_Private = Value
        End Set
    End Property

    '' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Nachricht für den Versuch ein, eine Vorlage zu verändern.")>
    Public Overridable Property Message_ReportTemplateNotChange() As String
        Get
            ' Message text for an attempt to change a template. Like the other messages, it is a
            ' plain String with no null guard.
            Return Message_ReportTemplateNotChange_Private
        End Get
        Set
            Message_ReportTemplateNotChange_Private = Value
        End Set
    End Property

    '' ******************************************
    <Category("Report_SearchFilter")>
    <Description("Hier geben Sie die Nachricht für 'Fehlende Angabe des Listen-Namen' ein.")>
    Public Overridable Property MessageBoxEnterNecessaryListName() As String
        Get
            ' Message text for a missing list name. Unlike the other two messages, it uses a
            ' MessageBox prefix rather than a Message_ prefix, so search by the exact name when
            ' tracing its use.
            Return MessageBoxEnterNecessaryListName_Private
        End Get
        Set
            MessageBoxEnterNecessaryListName_Private = Value
        End Set
    End Property

#End Region

#Region " ReportSearchFilter_Label "
    ' ******************************************
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchCustomerAdditionalInfo_1Normal() As String
        Get
            ' Headline caption for the document selection. Although it sits in the report search
            ' filter region, its Category places it in the "ReportSearch_CustomerAdditionalInfo"
            ' group of a property grid, apart from the entries above.
            Return LabelHeadline_ReportSearchCustomerAdditionalInfo_1Normal_Private
        End Get
        Set
            LabelHeadline_ReportSearchCustomerAdditionalInfo_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the headline label, in the same customer additional-info category as its
    ''' caption.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchCustomerAdditionalInfo_3ToolTipNormal() As String
        Get
            Return LabelHeadline_ReportSearchCustomerAdditionalInfo_3ToolTipNormal_Private
        End Get
        Set
            LabelHeadline_ReportSearchCustomerAdditionalInfo_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Kunde seit' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerSince_1Normal() As String
        Get
            ' Caption of the "customer since" label in the customer search filter.
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerSince_1Normal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerSince_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the "customer since" label; it is stored and returned as given.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Kunde seit' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerSince_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerSince_3ToolTipNormal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerSince_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Kunden-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerNumber_1Normal() As String
        Get
            ' Caption of the customer-number label.
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerNumber_1Normal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerNumber_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the customer-number label.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Kunden-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerNumber_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerNumber_3ToolTipNormal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerNumber_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Debitor-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerDebitorNumber_1Normal() As String
        Get
            ' Caption of the debtor-number label, kept separate from the customer-number label so
            ' each field can be translated on its own.
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerDebitorNumber_1Normal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerDebitorNumber_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the debtor-number label.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Debitor-Nummer' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerDebitorNumber_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerDebitorNumber_3ToolTipNormal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerDebitorNumber_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Kategorie' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerCategory_1Normal() As String
        Get
            ' Caption of the customer category label.
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerCategory_1Normal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerCategory_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the customer category label.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Kategorie' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerCategory_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerCategory_3ToolTipNormal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerCategory_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Kontakt-Info' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerContactInfo_1Normal() As String
        Get
            ' Caption of the contact-info label.
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerContactInfo_1Normal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerContactInfo_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the contact-info label.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Kontakt-Info' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerContactInfo_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerContactInfo_3ToolTipNormal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerContactInfo_3ToolTipNormal_Private = Value
        End Set
    End Property
    ' ******************************************
    <Category("ReportSearch_CustomerAdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Sonstige-Info 1' ein.")>
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo1_1Normal() As String
        Get
            ' Caption of the first other-info label. The setter stores any String, including
            ' Nothing, without checks.
            Return Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo1_1Normal_Private
        End Get
        Set
            Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo1_1Normal_Private = Value
        End Set
    End Property

#End Region

End Class
