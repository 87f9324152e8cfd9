Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Forms"

#Region "frm_FASAccount_Interface"

    ''' <summary>
    ''' Hier geben Sie die Beschreibung eines Forms für 'FIBU-Konten - Import (Abgleich)' ein.
    ''' </summary>
    <Category("FASAccount")>
    <Description("Hier geben Sie die Beschreibung eines Forms für 'FIBU-Konten - Import (Abgleich)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property frm_FASAccount_Interface As String


#End Region 'frm_FASAccount_Interface

#Region "frm_HelpForSale"

#Region "Next"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Verkaufshilfe' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Verkaufshilfe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_HelpForSale As TextType

#End Region 'Next

#Region "Labels"

#Region "lbl_HelpForSale_Headline"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HelpForSale_Headline As Text

#End Region 'lbl_HelpForSale_Headline

#Region "lbl_HelpForSale_Headline_Register"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HelpForSale_Headline_Register As Text

#End Region 'lbl_HelpForSale_Headline_Register

#Region "lbl_HelpForSale_Headline_Search"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HelpForSale_Headline_Search As Text

#End Region 'lbl_HelpForSale_Headline_Search

#Region "lbl_HelpForSale_Headline_Selection"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HelpForSale_Headline_Selection As Text

#End Region 'lbl_HelpForSale_Headline_Selection

#Region "lbl_HelpForSale_Matchcode"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Matchcode' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_HelpForSale_Matchcode As Text

#End Region 'lbl_HelpForSale_Matchcode

#End Region 'Labels

#Region "txt"

#Region "txt_HelpForSale_Matchcode"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verkaufshilfe - Matchcode' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verkaufshilfe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_HelpForSale_Matchcode As Text

#End Region 'txt_HelpForSale_Matchcode

#End Region 'txt

#Region "lsv"

#Region "lsv_HelpForSale"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Verkaufshilfe - Auflistung' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Verkaufshilfe - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_HelpForSale As Text

#End Region 'lsv_HelpForSale

#Region "lsv_clm_HelpForSale_Matchcode"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Verkaufshilfe - Matchcode' ein.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Verkaufshilfe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_HelpForSale_Matchcode As String

#End Region 'lsv_clm_HelpForSale_Matchcode

#End Region 'lsv

#Region "Messages"

#Region "msg_HelpForSale_Delete"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Verkaufshilfe - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufshilfe - Löschen' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_HelpForSale_Delete As String
    'Platzhalter #return# - für Umbruch

#End Region 'msg_HelpForSale_Delete

#Region "msg_HelpForSale_Killed"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Verkaufshilfe - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufshilfe - Bereits Gelöscht' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_HelpForSale_Killed As String
    'Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.

#End Region 'msg_HelpForSale_Killed

#Region "msg_HelpForSale_DoubleRecord"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Verkaufshilfe - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufshilfe - Bereits Vorhanden' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_HelpForSale_DoubleRecord As String
    'Platzhalter #return# - für Umbruch

#End Region 'msg_HelpForSale_DoubleRecord

#End Region 'Messages

#End Region 'frm_HelpForSale

#Region "frm_MaterialGroup"

#Region "Next"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_MaterialGroup As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_MaterialGroup_Structure As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur - alle aktivieren' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur - alle aktivieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_MaterialGroup_Structure_ActivateAll As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur - alle deaktivieren' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur - alle deaktivieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_MaterialGroup_Structure_ActivateNone As TextType

#End Region 'Next

#Region "Labels"

#Region "lbl_MaterialGroup_Headline"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Headline As Text

#End Region 'lbl_MaterialGroup_Headline

#Region "lbl_MaterialGroup_Headline_Register"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Headline_Register As Text

#End Region 'lbl_MaterialGroup_Headline_Register

#Region "lbl_MaterialGroup_Headline_Search"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Headline_Search As Text

#End Region 'lbl_MaterialGroup_Headline_Search

#Region "lbl_MaterialGroup_Headline_Selection"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Headline_Selection As Text

#End Region 'lbl_MaterialGroup_Headline_Selection

#Region "lbl_MaterialGroup_Matchcode"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Name' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Matchcode As Text

#End Region 'lbl_MaterialGroup_Matchcode

#Region "lbl_MaterialGroup_Number"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Nummer/Kurzbezeichnung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Nummer/Kurzbezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Number As Text

#End Region 'lbl_MaterialGroup_Number

#Region "lbl_MaterialGroup_Descrption"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Beschreibung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Descrption As Text

#End Region 'lbl_MaterialGroup_Descrption

#Region "lbl_MaterialGroup_FASAccount"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - FiBu-Konten' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - FiBu-Konten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_FASAccount As Text

#End Region 'lbl_MaterialGroup_FASAccount

#Region "lbl_MaterialGroup_Shop_Color_Headline"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Warengruppe - Shop - Farbgestaltung - Überschrift' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Warengruppe - Shop - Farbgestaltung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Shop_Color_Headline As Text

#End Region 'lbl_MaterialGroup_Shop_Color_Headline

#Region "lbl_MaterialGroup_Shop_BackColor"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Hintergrundfarbe' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Hintergrundfarbe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Shop_BackColor As Text

#End Region 'lbl_MaterialGroup_Shop_BackColor

#Region "lbl_MaterialGroup_Shop_ForeColor"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Schriftfarbe' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Schriftfarbe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Shop_ForeColor As Text

#End Region 'lbl_MaterialGroup_Shop_ForeColor

#Region "lbl_MaterialGroup_Shop_BackColorAlternative"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Hintergrundfarbe alternativ' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Hintergrundfarbe alternativ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Shop_BackColorAlternative As Text

#End Region 'lbl_MaterialGroup_Shop_BackColorAlternative

#Region "lbl_MaterialGroup_Shop_ForeColorAlternative"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Schriftfarbe alternativ' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Schriftfarbe alternativ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Shop_ForeColorAlternative As Text

#End Region 'lbl_MaterialGroup_Shop_ForeColorAlternative

#Region "lbl_MaterialGroup_Image1"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 1' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Image1 As Text

#End Region 'lbl_MaterialGroup_Image1

#Region "lbl_MaterialGroup_Image2"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 2' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Image2 As Text

#End Region 'lbl_MaterialGroup_Image2

#Region "lbl_MaterialGroup_Image3"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 3' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Image3 As Text

#End Region 'lbl_MaterialGroup_Image3

#Region "lbl_MaterialGroup_Image4"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 4' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Image4 As Text

#End Region 'lbl_MaterialGroup_Image4

#Region "lbl_MaterialGroup_Image5"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 5' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_MaterialGroup_Image5 As Text

#End Region 'lbl_MaterialGroup_Image5

#End Region 'Labels

#Region "txt"

#Region "txt_MaterialGroup_Matchcode"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Name' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MaterialGroup_Matchcode As Text

#End Region 'txt_MaterialGroup_Matchcode

#Region "txt_MaterialGroup_Number"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Nummer/Kurzbezeichnung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Nummer/Kurzbezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MaterialGroup_Number As Text

#End Region 'txt_MaterialGroup_Number

#Region "txt_MaterialGroup_Descrption"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Beschreibung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MaterialGroup_Descrption As Text

#End Region 'txt_MaterialGroup_Descrption

#Region "txt_MaterialGroup_FASAccount_Inland"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MaterialGroup_FASAccount_Inland As Text

#End Region 'txt_MaterialGroup_FASAccount_Inland

#Region "txt_MaterialGroup_FASAccount_Overseas"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MaterialGroup_FASAccount_Overseas As Text

#End Region 'txt_MaterialGroup_FASAccount_Overseas

#Region "txt_MaterialGroup_FASAccount_Europe"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_MaterialGroup_FASAccount_Europe As Text

#End Region 'txt_MaterialGroup_FASAccount_Europe

#End Region 'txt

#Region "lsv"

#Region "lsv_MaterialGroup"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Warengruppe - Auflistung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Warengruppe - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_MaterialGroup As Text

#End Region 'lsv_MaterialGroup

#Region "lsv_clm_MaterialGroup_Matchcode"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Matchcode' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MaterialGroup_Matchcode As String

#End Region 'lsv_clm_MaterialGroup_Matchcode

#Region "lsv_clm_MaterialGroup_Number"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Nummer / Kurzbezeichnung' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Nummer / Kurzbezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MaterialGroup_Number As String

#End Region 'lsv_clm_MaterialGroup_Number

#Region "lsv_clm_MaterialGroup_Hierarchy"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Hierarchie' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Hierarchie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MaterialGroup_Hierarchy As String

#End Region 'lsv_clm_MaterialGroup_Hierarchy

#Region "lsv_clm_MaterialGroup_Shop"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Shop' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Shop' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MaterialGroup_Shop As String

#End Region 'lsv_clm_MaterialGroup_Shop

#Region "lsv_clm_MaterialGroup_ShopShow"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Shopanzeige' ein.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Shopanzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_MaterialGroup_ShopShow As String

#End Region 'lsv_clm_MaterialGroup_ShopShow

#End Region 'lsv

#Region "Messages"

#Region "msg_MaterialGroup_Delete"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Warengruppe - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Nachricht für 'Warengruppe - Löschen' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MaterialGroup_Delete As String
    'Platzhalter #return# - für Umbruch

#End Region 'msg_MaterialGroup_Delete

#End Region 'Messages

#End Region 'frm_MaterialGroup

#End Region 'Forms

End Class
