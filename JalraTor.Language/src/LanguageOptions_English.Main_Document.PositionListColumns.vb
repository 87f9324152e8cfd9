' Supplies the English-language Main_Document texts by overriding string properties of
' LanguageOptions as auto-implemented properties, so each one stores whatever value is assigned to
' it and holds Nothing until something sets it. The members form three groups: thirty-one lsv_clm_
' headings for document-position list-view columns, six lsv_itm_ captions for source-of-document
' list-view items, and thirteen msg_ message texts. Every member carries
' Category("Main_Document"), so a PropertyGrid or similar component-model editor lists them under
' one heading, and a Description that the editor shows as help text. As a partial class, these
' members merge at compile time with the other parts of LanguageOptions_English, so member names
' must stay unique across all parts.
Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Main_Document"
	''' <summary>
	''' Many column headings come in percent/sum pairs, such as this one and AllowanceSum below.
	''' Each property has its own backing field, so changing one heading never changes its partner.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AllowancePercent() As String
	''' <summary>
	''' An auto-implemented String property returns Nothing, not an empty string, when it is read
	''' before any assignment, so code that builds a column caption from it has to handle Nothing.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt-Summe' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AllowanceSum() As String
	''' <summary>
	''' The Description texts are the only thing that tells Allowance2Percent and Allowance2Sum
	''' apart from the first allowance pair for someone editing values. The stored captions are
	''' independent, and they may even be identical without any conflict.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt 2' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Allowance2Percent() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Rabatt-Summe 2' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Allowance2Sum() As String
	''' <summary>
	''' AgencyProvision and AgentProvision below are separate properties with separate backing
	''' fields, and their Descriptions name different roles, so a heading set for one does not carry
	''' over to the other.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Agentur-Provision Prozent' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AgencyProvisionPercent() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Agentur-Provision Summe' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AgencyProvisionSum() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Prozent' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AgentProvisionPercent() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Summe' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AgentProvisionSum() As String
	''' <summary>
	''' The second agent pair follows the same percent/sum pattern as the first. It is a distinct
	''' override, so the base class has to declare a matching overridable member for it to compile.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Prozent 2' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Agent2ProvisionPercent() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Vertreter-Provision Summe 2' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Agent2ProvisionSum() As String
	''' <summary>
	''' Like every lsv_clm_ member, this stores only a caption. Whatever values the column later
	''' shows are not held or checked here.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Verkaufs-Art' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_SalesCharacter() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Kommission' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Commission() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Model() As String
	''' <summary>
	''' ModelReturnDate and ModelReturnDateReminder are two separate headings for the same return
	''' date: one for the plain date, and one that its Description describes as the date used as a
	''' follow-up. Both are plain strings and hold no date themselves.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster-Rückgabedatum' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_ModelReturnDate() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Muster-Rückgabedatum als Wiedervorlage' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_ModelReturnDateReminder() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lager' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Stock() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Voraussichtliches Lieferdatum' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_ExpectedDeliveryDate() As String
	''' <summary>
	''' Holds only the caption for the expected-delivery calendar-week column. No week number is
	''' computed in this class, so the numbering scheme is not defined here.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Voraussichtliche Liefer-KW' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_ExpectedDeliveryCalendarWeek() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Positions-Info' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_Info() As String
	''' <summary>
	''' BasePrice and BaseSum form a price/sum pair whose Descriptions refer to the purchase price.
	''' Each holds just its column caption.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - E.K.-Preis' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_BasePrice() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - E.K.-Summe' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_BaseSum() As String
	''' <summary>
	''' The three Addition* headings that follow cover a percentage surcharge, its sum, and a
	''' per-article licence surcharge with its sum. The licence pair is marked per article versus
	''' total rather than percent versus sum, so captions should not assume a percentage there.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Teuerungszuschlag in Prozent' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AdditionPercent() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Teuerungszuschlag Summe' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AdditionSum() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lizenz-Zuschlag per Artikel' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AdditionLicence() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Lizenz-Zuschlag Summe' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_AdditionLicenceSum() As String
	''' <summary>
	''' NetSum and NetSumAll are described as a position's net sum and the overall net sum. Keeping
	''' them as separate properties lets the two columns be worded differently.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Netto-Summe' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_NetSum() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Netto-Summe Gesamt' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_NetSumAll() As String
	''' <summary>
	''' The Descriptions label the three Calculated* columns as amount needed, amount available and
	''' difference. These properties store captions only and do no arithmetic.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge benötigt' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_CalculatedAmountNeeded() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Menge verfügbar' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_CalculatedAmountAvailable() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Differenz' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_CalculatedAmountDifference() As String
	''' <summary>
	''' Last column heading in the group. The blank line after it separates the lsv_clm_ headings
	''' from the lsv_itm_ item captions.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Beleg - Position - Leistungsverzeichnis-Nummer' an.")>
	Public Overrides Property lsv_clm_Main_Document_Position_PerformanceDirectoryNumber() As String

	''' <summary>
	''' These captions are for list-view items rather than column headings. Unlike the lsv_clm_
	''' group, each of the six carries DesignerSerializationVisibility.Content. That attribute is
	''' read by designer code serialization, not by the property, so it does not change what the
	''' getter or setter does at runtime.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_MainDocument_SourceOfDocument_Shop1() As String
	''' <summary>
	''' Shop1 to Shop5 are five independent captions. No index or array ties their numbers together,
	''' so adding another source means a new overridable member in LanguageOptions and a matching
	''' override here.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_MainDocument_SourceOfDocument_Shop2() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_MainDocument_SourceOfDocument_Shop3() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 4' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_MainDocument_SourceOfDocument_Shop4() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Shop 5' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_MainDocument_SourceOfDocument_Shop5() As String
	''' <summary>
	''' The sixth item caption, for the normal ordering route. Its Description names that route, but
	''' the stored value is only the text assigned to the property.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg - Herkunft des Beleges - Normal über orders.example' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_MainDocument_SourceOfDocument_Normal() As String

	''' <summary>
	''' Message texts in this group may contain the token #return#, which the Description documents
	''' as a line break. The property stores the raw text with the token unexpanded, and nothing in
	''' this class replaces it. The Description is joined with &amp; vbCrLf, so the editor help
	''' shows the placeholder note on its own line.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Löschen' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_Delete() As String
	''' <summary>
	''' Besides #return#, this message documents #Zeit# for the deletion date and time and
	''' #Benutzer# for the user who deleted the record. Because the Description names these tokens
	''' in that exact spelling, an English text assigned here keeps them spelled that way rather
	''' than translated.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Bereits Gelöscht' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_Killed() As String
	''' <summary>
	''' ProcessNumber and DocumentNumberCustomer below are two distinct duplicate-record messages:
	''' one for a process number already in use and one for the customer's document number. Each
	''' case can be worded on its own.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Vorgangs-Nummer - Bereits Vorhanden' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_DoubleRecord_ProcessNumber() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Nummer des Kunden - Bereits Vorhanden' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_DoubleRecord_DocumentNumberCustomer() As String
	''' <summary>
	''' BeginOfDataReached and EndOfDataReached are the two boundary messages for moving through
	''' document records, one for each direction, and each is assigned independently.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Anfang der Datensätze wurde erreicht." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_BeginOfDataReached() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Ende der Datensätze wurde erreicht." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_EndOfDataReached() As String
	''' <summary>
	''' According to its Description, this text covers the case where saving requires positions and
	''' the document has none. The property holds only the wording, not the check itself.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Speicherung nur mit Positionen - Keine Position' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_SaveOnlyWithLot_NoPosition() As String
	''' <summary>
	''' ValidateDifferenceDistributor and ValidateFailDistributor below cover two different supplier
	''' situations. One is taking over documents from different suppliers, which is not allowed. The
	''' other is changing the preset supplier, which its Description says removes articles of other
	''' suppliers.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Belegübernahme verschiedener Lieferanten - Nicht zulässig' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_ValidateDifferenceDistributor() As String
	''' <summary>
	''' Its Description describes a question about whether the customer is to be locked when the
	''' document status is set to lawyer, so the assigned text is phrased as a prompt rather than a
	''' statement.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Status setzen auf Rechtsanwalt - Nachfrage ob Kunde gesperrt werden soll' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_CustomerLockAdvocat() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Änderung voreingestellter Lieferant - Folge: Artikel anderer Lieferanten werden entfernt' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_ValidateFailDistributor() As String
	''' <summary>
	''' NotChangeableSetDisplay covers set articles, while NotChangeable below covers positions that
	''' can only be deleted and entered again. They are separate texts, so each can explain its own
	''' case.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Set-Artikel - Änderung nicht zulässig' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_Position_NotChangeableSetDisplay() As String
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Nicht änderbar - Bitte löschen und neu eingeben' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_Position_NotChangeable() As String
	''' <summary>
	''' Last member of the Main_Document region. Its Description ties it to a position whose booking
	''' date is not set for SEPA transfers (D.T.A.), and like the others it may contain #return#.
	''' </summary>
	<System.ComponentModel.Category("Main_Document")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Buchungsdatum bei D.T.A. (SEPA) nicht gesetzt' ein." & vbCrLf &
			"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Main_Document_SetBookingDate() As String
#End Region

End Class
