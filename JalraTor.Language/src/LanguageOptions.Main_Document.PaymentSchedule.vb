' Declares part of a partial class that holds the captions, column headers, menu texts, form
' titles and messages for the document screens: article ordering, the payment schedule, and the
' fields of a document position. Each member is an auto-implemented Overridable property with no
' logic, so it stays Nothing until something assigns it, and a subclass can override any single
' text. The Category attribute groups the entries under "Main_Document" or
' "Main_Document_Position" in a PropertyGrid. The Description attribute supplies German help text
' for the person editing the texts, including the placeholder tokens a string may contain. The
' Implements clause applies to the whole partial class, so iLanguage_KanBan's members may be met
' by any part of it.
Option Explicit On
Option Infer Off
Option Strict On

Imports System.ComponentModel

Partial Public Class LanguageOptions
#Region "Partial Class"
    Implements iLanguage_KanBan

#Region "Main_Document"
    ''' <summary>
    ''' The help text names three tokens the caption may contain: number of last orders, date of the
    ''' last order, and supplier match code. The vbCrLf puts the token list on its own line in the
    ''' grid's help pane. Content visibility makes the designer serializer write the members of the
    ''' held Text object rather than replace the object.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Artikelbestellung - Lieferant letzte Bestellungen' ein." & vbCrLf & "Platzhalter: #AnzahlBestellungen# für Anzahl der letzten Bestellungen | #ZuletztAm# für Letzte Bestellung am | #Lieferant# für Lieferant-Matchcode")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_LastDistributorInfo As Text

    ''' <summary>
    ''' Caption for the label that limits an article order to the currently selected article.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Artikelbestellung - Nur ausgewählten Artikel bestellen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OnlySelectedArticle As Text

    ''' <summary>
    ''' This and the next property caption the two choices of the search step: order only the
    ''' selected article, or let further articles be determined. The spelling "Bookung" is part of
    ''' the identifier and must be used as written.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - nur ausgewählten Artikel bestellen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_BookungSingle As Text

    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - Weitere Artikel sollen ermittelt werden' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_BookungMulti As Text

    ''' <summary>
    ''' Message for editing an article order when no supplier was chosen. The token #return# in the
    ''' text marks a line break. It is a plain String, unlike the label captions, which use Text.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Nachricht für 'Beleg - Artikelbestellung - Bearbeitung - Kein Lieferant ausgewählt' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_DistributorSelectionFailed As String

    ''' <summary>
    ''' Form caption for article ordering. It has no Main_Document prefix but carries the same
    ''' category, so the grid lists it with the other document entries.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschreibung eines Forms für 'Beleg - Artikelbestellung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_BookingSelection As String

    ''' <summary>
    ''' The payment schedule texts start here. The doubled "Main_Document_Main_Document" in these
    ''' names is part of each identifier and must be kept as it stands.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zahlungsplan - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Main_Document_PaymentShedule_Headline As Text

    ''' <summary>
    ''' Label caption for the date of a payment schedule entry.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zahlungsplan - Datum' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Main_Document_PaymentShedule_Date As Text

    ''' <summary>
    ''' Label caption for the amount of a payment schedule entry.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zahlungsplan - Summe' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Main_Document_PaymentShedule_Sum As Text

    ''' <summary>
    ''' Label caption for the comment of a payment schedule entry.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zahlungsplan - Kommentar' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Main_Document_PaymentShedule_Comment As Text

    ''' <summary>
    ''' Text box caption for the entry date, paired with the date label above.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Zahlungsplan - Datum' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Main_Document_PaymentShedule_Date As Text

    ''' <summary>
    ''' Text box caption for the entry amount, paired with the sum label above.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Zahlungsplan - Summe' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Main_Document_PaymentShedule_Sum As Text


    ''' <summary>
    ''' Text box caption for the entry comment, paired with the comment label above.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Zahlungsplan - Kommentar' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Main_Document_PaymentShedule_Comment As Text

    ''' <summary>
    ''' The list-view column headers are plain Strings rather than Text objects. Together they
    ''' describe six columns: date, sum, incoming payment sum, user comment, system comment, and
    ''' plan type.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungsplan - Datum' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PaymentShedule_Date As String

    ''' <summary>
    ''' Header for the planned amount of an entry.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungsplan - Summe' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PaymentShedule_Sum As String

    ''' <summary>
    ''' Header for the incoming payment sum, which the description keeps apart from the planned sum
    ''' in the column before it.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungsplan - Zahlungseingang-Summe' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PaymentShedule_IncomingPaymentSum As String

    ''' <summary>
    ''' Header for the remark a user typed in.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungsplan - Bemerkung Benutzer' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PaymentShedule_CommentManuel As String

    ''' <summary>
    ''' Header for the remark the system generated. It sits beside the user remark, so the two kinds
    ''' of remark appear in separate columns.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungsplan - Bemerkung System' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PaymentShedule_CommentAutomatic As String

    ''' <summary>
    ''' Header for the plan type, which the description lists as automatic or manual. These are the
    ''' same two kinds named by the Automatic and Manuel abbreviations below.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungsplan - Plan-Art (automatisch/manuell)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_PaymentShedule_Type As String


    ''' <summary>
    ''' Message for cancelling an edit of the payment schedule. #return# marks a line break.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Nachricht für 'Beleg - Zahlungsplan - Bearbeitung - Abbruch' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_EditCancel As String

    ''' <summary>
    ''' Message for a payment schedule whose total does not match. #return# marks a line break.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Nachricht für 'Beleg - Zahlungsplan - Zahlungsplansumme stimmt nicht überein' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_SumNotCorrekt As String

    ''' <summary>
    ''' Abbreviation for a description field. Unlike most entries, the des_ properties have no
    ''' DesignerSerializationVisibility attribute, so the default Visible applies and the designer
    ''' serializes the string value itself.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Zahlungsplan' an.")>
    Public Overridable Property des_Main_Document_PaymentShedule As String

    ''' <summary>
    ''' Abbreviation for an automatic plan type.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Zahlungsplan - Plan-Art - Automatisch' an.")>
    Public Overridable Property des_Main_Document_PaymentShedule_Type_Automatic As String

    ''' <summary>
    ''' Abbreviation for a manual plan type. The spelling "Manuel" is part of the identifier.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Zahlungsplan - Plan-Art - Manuell' an.")>
    Public Overridable Property des_Main_Document_PaymentShedule_Type_Manuel As String

    ''' <summary>
    ''' Menu caption for deleting the whole payment schedule. The description says this switches the
    ''' schedule back to automatic.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Zahlungsplan - Zahlungsplan löschen (auf Automatk umstellen)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_PaymentShedule_DeleteAll As Text

    ''' <summary>
    ''' Menu caption for adding a payment schedule entry.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Zahlungsplan - Neuer Eintrag' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_PaymentShedule_New As Text

    ''' <summary>
    ''' Menu caption for editing the selected payment schedule entry.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Zahlungsplan - Eintrag bearbeiten' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_PaymentShedule_Edit As Text

    ''' <summary>
    ''' Menu caption for deleting a single payment schedule entry, as opposed to the delete-all menu
    ''' above.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Zahlungsplan - Eintrag löschen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_PaymentShedule_Delete As Text

    ''' <summary>
    ''' Form caption for the payment schedule window.
    ''' </summary>
    <CategoryAttribute("Main_Document")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschreibung eines Forms für 'Beleg - Zahlungsplan' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_Main_Document_PaymentShedule As String

#End Region

#Region "Main_Document_Position"
    ''' <summary>
    ''' The entries for a document position start here. This button caption is typed TextType,
    ''' whereas the other captions use Text, so code that assigns it must supply that type.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Bestellvorschlag' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Position_OrderProposal As TextType


    ''' <summary>
    ''' Label caption for the surcharge on a position.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Zuschlag' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Addition As Text

    ''' <summary>
    ''' Label caption for the licence fee per article on a position.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Lizenz-Gebühr per Artikel' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_LicenceAdditionNet As Text

    ''' <summary>
    ''' Label caption for the sum of per-article licence fees, the counterpart to the single fee
    ''' above.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Summe der Lizenz-Gebühren per Artikel' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_LicenceAdditionNetSum As Text

    ''' <summary>
    ''' Label caption for the first discount of a position.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Rabatt' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Allowance As Text

    ''' <summary>
    ''' Label caption for the second discount, kept as a separate property so both discounts can be
    ''' labelled apart.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Rabatt 2' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Allowance2 As Text

    ''' <summary>
    ''' Label caption for a position's net sum.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Netto-Summe' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_SumNet As Text


    ''' <summary>
    ''' Label caption for the overall net sum, distinct from the single-position net sum above.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Netto-Summe Gesamt' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_SumNetAll As Text


    ''' <summary>
    ''' Label caption for the commission stock. The description limits it to delivery notes for a
    ''' commission customer.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Kommissionslager (bei Lieferschein wenn Kommissionskunde)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_StockCommission As Text


    ''' <summary>
    ''' Label caption for the performance directory number of a position.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Leistungsverzeichnis-Nummer' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_PerformanceDirectoryNumber As Text


    ''' <summary>
    ''' Label caption for the sales tax rate of a position.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - MwSt.-Satz' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_SalesTax As Text


    ''' <summary>
    ''' The return entries start here: quantity received back, quantity without complaint, quantity
    ''' put into stock, an info text, and inner packaging damage.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Retoure - Menge zurückerhalten' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Retoure_LotReceived As Text


    ''' <summary>
    ''' Label caption for the returned quantity that showed no defect.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Retoure - Menge ohne Beanstandung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Retoure_LotOk As Text


    ''' <summary>
    ''' Label caption for the returned quantity that goes back into stock.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Retoure - Menge ins Lager' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Retoure_LotToStock As Text


    ''' <summary>
    ''' Label caption for free information about a return.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Retoure - Info' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Retoure_Info As Text


    ''' <summary>
    ''' Label caption for damage to the inner packaging of a return. The spelling "InnerPackagin" is
    ''' part of the identifier.
    ''' </summary>
    <CategoryAttribute("Main_Document_Position")>
    <System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Retoure - Beschädigung Innenverpackung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Position_Retoure_InnerPackaginDamage As Text

#End Region

#End Region

End Class
