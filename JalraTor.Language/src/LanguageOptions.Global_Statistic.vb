' Declares, on the partial LanguageOptions class, the translatable captions and messages for the
' global statistics panel: radio-button labels, list-view column headers, list-view items for
' statistic type, source and kind, two message texts and table-cell captions. Every member is an
' auto-implemented Overridable property with no logic, so a value reads back exactly as it was set
' and stays Nothing until something assigns it. The three attributes on each property serve the
' design-time property grid. Category files all of them under Global_Statistic, Description
' supplies the German prompt shown to whoever edits the text, and
' DesignerSerializationVisibility.Content has the designer persist the property's contents rather
' than a reference. Captions typed Text and captions typed String are mixed, so callers must read
' each one with its own type.
Option Strict On
Option Explicit On
Option Infer On

Imports System.ComponentModel

'Ergänzung LanguageOptions
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Panel - Global - Statistik"

#Region "RadioButtons"

#Region "Specification"

    ''' <summary>
    ''' This is the first of three radio-button captions for the statistic display option. Because
    ''' it is typed Text, Content serialization makes the designer persist the Text object's own
    ''' properties rather than the object reference.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Statistik Kumuliert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Global_Statistic_StatisticShow_Cumulative As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Caption for the complete-statistic option. It is Overridable, so a derived language class
    ''' can return a fixed text and ignore whatever was assigned.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Gesamt-Statistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Global_Statistic_StatisticShow_AgentProvisionComplete As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Third radio-button caption, for the separated agent-provision display. Like its two siblings
    ''' it has no initializer, so until assigned it reads back as Nothing.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Statistik Kumuliert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Global_Statistic_StatisticShow_AgentProvisionSeperated As Text

#End Region

#End Region

#Region "List-View-Columns"

#Region "Specification"

    ''' <summary>
    ''' Column headers are plain String, unlike the Text-typed item captions below them. The Name
    ''' header returns whatever string was set, including an empty one, with no fallback text.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Statistik - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Statistic_Name As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Header of the source column. The two Source_ item captions further down use the same
    ''' Herkunft wording in their Descriptions.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Statistik - Herkunft' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Statistic_Source As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Header of the kind column, described as Art. Despite the Type name, its Description matches
    ''' the NetSum-to-AgreementEnd items, not the statistic-type items that follow.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Statistik - Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Statistic_Type As String

#End Region

#End Region

#Region "List-View-Item"

#Region "Specification"

    ''' <summary>
    ''' The Type_ prefix covers two lists. From Offering to MainAgreement, the Descriptions name a
    ''' statistic type (twelve captions); from NetSum to AgreementEnd, they name a kind (ten
    ''' captions). Go by the Description when mapping a caption to its list.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Angebot' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Offering As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Statistic-type caption for orders. Like every item caption here it is Text-typed, so the
    ''' designer serializes its contents.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Auftrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Order As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Statistic-type caption for delivery notes. Because it is Overridable, a subclass can replace
    ''' this one label without touching the others.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Lieferschein' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Delivery As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Statistic-type caption for bills. No validation happens, so an empty or Nothing value is
    ''' returned unchanged.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Rechnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Bill As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Statistic-type caption for credits. It is grouped under Global_Statistic, so a categorized
    ''' property grid shows it beside the other captions of this panel.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Gutschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Credit As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Statistic-type caption for cash. CashCancellation below is a separate property and does not
    ''' derive its text from this one.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Kasse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Cash As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Caption for cash returns. Its Description calls it Kasse-Retoure, which is the wording a
    ''' translator sees for this entry.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Kasse-Retoure' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_CashCancellation As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Caption for the plan statistic. The cell captions further down, such as SalesPlan, Reached
    ''' and Difference, are separate String properties and share no value with this one.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Planstatistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Plan As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' The name says Booking, but the Description asks for the Bestellung entry. Translate by the
    ''' Description.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Bestellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Booking As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Caption for incoming payments in the statistic-type list. Its value is independent of every
    ''' other caption.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Zahlungseingang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_IncomingPayments As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' The name says VoucherAccounting, but the Description asks for the open-items entry
    ''' (Offene-Posten). The Description is what a translator is shown.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Offene-Posten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_VoucherAccounting As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' The name says MainAgreement, and the Description calls it the contract statistic
    ''' (Vertragsstatistik). This is the last of the twelve statistic-type captions.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Vertragsstatistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_MainAgreement As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' First of the two source captions, for the commercial-agency origin. Both share the Herkunft
    ''' wording of the Source column header.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Herkunft - Handelsvertretung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Source_CommercialAgency As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Second source caption, for the billing origin (Fakturation).
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Herkunft - Fakturation' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Source_Billing As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' First of the ten kind captions, described under the Art wording like the Type column header,
    ''' starting with the net sum.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_NetSum As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for a plain sum. It is separate from NetSum and TotalSum, and none of the three
    ''' shares a value with another.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Sum As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for the total sum.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Total-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_TotalSum As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for gross profit (Rohertrag).
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Rohertrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_GrossProfit As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' The name says Lot, but the Description calls it quantity (Menge). Translate by the
    ''' Description.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Lot As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for agency provision. It is distinct from AgentProvision below, whose
    ''' Description assigns it to the representative's provision.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Agenturprovision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_AgencyProvision As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for the representative's provision (Vertreterprovision). It is not the same
    ''' property as the radio-button captions that have AgentProvision in their names.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertreterprovision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_AgentProvision As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for a count (Anzahl).
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Anzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_Count As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for the statistic by contract start.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertragsstart-Statistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_AgreementStart As Text

#End Region

#Region "Specification"

    ''' <summary>
    ''' Kind caption for the statistic by contract end. This is the last of the ten kind captions.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertragsend-Statistik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_Global_Statistic_Type_AgreementEnd As Text

#End Region

#End Region

#Region "Specification"

    ''' <summary>
    ''' Message for an incompatible selection. The getter returns the stored text as entered,
    ''' #return# placeholders included, so a line break appears only where the reader replaces the
    ''' placeholder. The vbNewLine in the Description only splits the prompt shown in the property
    ''' grid.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Nachricht für 'Global - Statistik - Unverträgliche Auswahl' ein." & vbNewLine &
                    "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Global_Statistic_InvalidSelection As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Message for a missing selection. The same #return# rule applies as for the invalid-selection
    ''' message, and like it, this is a String rather than a Text.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Nachricht für 'Global - Statistik - Fehlende Auswahl' ein." & vbNewLine &
                    "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Global_Statistic_MissingSelection As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Table-cell captions are String. This one labels the cell the Description calls Global.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Global' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_Global As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Label for the percent-reached cell. The property holds only the label text; nothing here
    ''' adds a percent sign or computes a value.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - % erreicht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_Reached As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Label for the difference cell. It holds text only, and no arithmetic happens in this
    ''' property.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Differenz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_Difference As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Label for the plan cell. Its name has an extra Cell_ segment that its neighbours lack, so
    ''' references must use the exact name.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Plan' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_Cell_SalesPlan As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' Month captions start here, one String property per month from January through October. Each
    ''' is set independently, so no month name comes from the system culture.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Januar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_January As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' February caption. If it is left unset, there is no fallback to a system month name.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Februar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_February As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' March caption. The Description gives the German form März, which the translator replaces.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - März' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_March As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' April caption.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - April' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_April As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' May caption.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Mai' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_May As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' June caption.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Juni' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_June As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' July caption.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Juli' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_July As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' August caption.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - August' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_August As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' September caption.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - September' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_September As String

#End Region

#Region "Specification"

    ''' <summary>
    ''' October caption, the last property in this class before the regions and the class close.
    ''' </summary>
    <Category("Global_Statistic")>
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Oktober' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cell_Global_Statistic_October As String

#End Region

#End Region

End Class
