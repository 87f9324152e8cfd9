Imports System.ComponentModel

Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "PaymentPractice"

    Private _lsv_itm_PaymentPractice_PaymentType_Exchange As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Wechsel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_Exchange() As String
        Get
            Return _lsv_itm_PaymentPractice_PaymentType_Exchange
        End Get
        Set(value As String)
            _lsv_itm_PaymentPractice_PaymentType_Exchange = value
        End Set
    End Property

    Private _lsv_itm_PaymentPractice_PaymentType_CreditCard As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Kreditkarte' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_CreditCard() As String
        Get
            Return _lsv_itm_PaymentPractice_PaymentType_CreditCard
        End Get
        Set(value As String)
            _lsv_itm_PaymentPractice_PaymentType_CreditCard = value
        End Set
    End Property

    Private _lsv_itm_PaymentPractice_PaymentType_Clearing As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Verrechnung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_Clearing() As String
        Get
            Return _lsv_itm_PaymentPractice_PaymentType_Clearing
        End Get
        Set(value As String)
            _lsv_itm_PaymentPractice_PaymentType_Clearing = value
        End Set
    End Property

    Private _lsv_itm_PaymentPractice_PaymentType_PayPal As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - PayPal' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_PayPal() As String
        Get
            Return _lsv_itm_PaymentPractice_PaymentType_PayPal
        End Get
        Set(value As String)
            _lsv_itm_PaymentPractice_PaymentType_PayPal = value
        End Set
    End Property

    Private _lsv_itm_PaymentPractice_PaymentType_DirectBankTransfer As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Sofortüberweisung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_DirectBankTransfer() As String
        Get
            Return _lsv_itm_PaymentPractice_PaymentType_DirectBankTransfer
        End Get
        Set(value As String)
            _lsv_itm_PaymentPractice_PaymentType_DirectBankTransfer = value
        End Set
    End Property

    Private _lsv_itm_PaymentPractice_PaymentType_Bonus As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Gutschein' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_Bonus() As String
        Get
            Return _lsv_itm_PaymentPractice_PaymentType_Bonus
        End Get
        Set(value As String)
            _lsv_itm_PaymentPractice_PaymentType_Bonus = value
        End Set
    End Property

    Private _lsv_itm_PaymentPractice_PaymentType_ECCard As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - EC-Karte' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_ECCard() As String
        Get
            Return _lsv_itm_PaymentPractice_PaymentType_ECCard
        End Get
        Set(value As String)
            _lsv_itm_PaymentPractice_PaymentType_ECCard = value
        End Set
    End Property

    Private _msg_PaymentPractice_Delete As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Löschen' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_PaymentPractice_Delete() As String
        Get
            Return _msg_PaymentPractice_Delete
        End Get
        Set(value As String)
            _msg_PaymentPractice_Delete = value
        End Set
    End Property

    Private _msg_PaymentPractice_Killed As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Bereits Gelöscht' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_PaymentPractice_Killed() As String
        Get
            Return _msg_PaymentPractice_Killed
        End Get
        Set(value As String)
            _msg_PaymentPractice_Killed = value
        End Set
    End Property

    Private _msg_PaymentPractice_DoubleRecord As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Bereits Vorhanden' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_PaymentPractice_DoubleRecord() As String
        Get
            Return _msg_PaymentPractice_DoubleRecord
        End Get
        Set(value As String)
            _msg_PaymentPractice_DoubleRecord = value
        End Set
    End Property

    Private _msg_PaymentPractice_DataMediumExchangeNotOK As String
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Fehlender Hinweis auf Datenträgeraustausch bei BEZ und Abbuchen' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_PaymentPractice_DataMediumExchangeNotOK() As String
        Get
            Return _msg_PaymentPractice_DataMediumExchangeNotOK
        End Get
        Set(value As String)
            _msg_PaymentPractice_DataMediumExchangeNotOK = value
        End Set
    End Property

#End Region

#Region "Project"

    Private _btn_Project As TextType
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Projekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Project As TextType
        Get
            Return _btn_Project
        End Get
        Set(value As TextType)
            _btn_Project = value
        End Set
    End Property

    Private _lbl_Project_Headline As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Headline() As Text
        Get
            Return _lbl_Project_Headline
        End Get
        Set(value As Text)
            _lbl_Project_Headline = value
        End Set
    End Property

    Private _lbl_Project_Headline_Register As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Headline_Register() As Text
        Get
            Return _lbl_Project_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Project_Headline_Register = value
        End Set
    End Property

    Private _lbl_Project_Headline_Search As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Headline_Search() As Text
        Get
            Return _lbl_Project_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Project_Headline_Search = value
        End Set
    End Property

    Private _lbl_Project_Headline_Selection As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Headline_Selection() As Text
        Get
            Return _lbl_Project_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Project_Headline_Selection = value
        End Set
    End Property

    Private _lbl_Project_Matchcode As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Matchcode() As Text
        Get
            Return _lbl_Project_Matchcode
        End Get
        Set(value As Text)
            _lbl_Project_Matchcode = value
        End Set
    End Property

    Private _lbl_Project_Number As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Number() As Text
        Get
            Return _lbl_Project_Number
        End Get
        Set(value As Text)
            _lbl_Project_Number = value
        End Set
    End Property

    Private _lbl_Project_StartDate As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Start-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_StartDate() As Text
        Get
            Return _lbl_Project_StartDate
        End Get
        Set(value As Text)
            _lbl_Project_StartDate = value
        End Set
    End Property

    Private _lbl_Project_EndDate As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - End-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_EndDate() As Text
        Get
            Return _lbl_Project_EndDate
        End Get
        Set(value As Text)
            _lbl_Project_EndDate = value
        End Set
    End Property

    Private _lbl_Project_Info As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Info() As Text
        Get
            Return _lbl_Project_Info
        End Get
        Set(value As Text)
            _lbl_Project_Info = value
        End Set
    End Property

    Private _lbl_Project_Completed As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Beendet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Project_Completed() As Text
        Get
            Return _lbl_Project_Completed
        End Get
        Set(value As Text)
            _lbl_Project_Completed = value
        End Set
    End Property

    Private _txt_Project_Matchcode As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Project_Matchcode() As Text
        Get
            Return _txt_Project_Matchcode
        End Get
        Set(value As Text)
            _txt_Project_Matchcode = value
        End Set
    End Property

    Private _txt_Project_Number As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Project_Number() As Text
        Get
            Return _txt_Project_Number
        End Get
        Set(value As Text)
            _txt_Project_Number = value
        End Set
    End Property

    Private _txt_Project_StartDate As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Start-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Project_StartDate() As Text
        Get
            Return _txt_Project_StartDate
        End Get
        Set(value As Text)
            _txt_Project_StartDate = value
        End Set
    End Property

    Private _txt_Project_EndDate As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - End-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Project_EndDate() As Text
        Get
            Return _txt_Project_EndDate
        End Get
        Set(value As Text)
            _txt_Project_EndDate = value
        End Set
    End Property

    Private _txt_Project_Info As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Project_Info() As Text
        Get
            Return _txt_Project_Info
        End Get
        Set(value As Text)
            _txt_Project_Info = value
        End Set
    End Property

    Private _lsv_Project As Text
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Projekt - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Project() As Text
        Get
            Return _lsv_Project
        End Get
        Set(value As Text)
            _lsv_Project = value
        End Set
    End Property

    Private _lsv_clm_Project_Matchcode As String
    <Category("Project")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Projekt - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Project_Matchcode() As String
        Get
            Return _lsv_clm_Project_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_Project_Matchcode = value
        End Set
    End Property

    Private _des_Project_Killed As String
    <Category("Project")>
    <Description("Hier geben Sie einen Text für 'Projekt - gelöscht' an.")>
    Public Overrides Property des_Project_Killed() As String
        Get
            Return _des_Project_Killed
        End Get
        Set(value As String)
            _des_Project_Killed = value
        End Set
    End Property

    Private _msg_Project_Delete As String
    <Category("Project")>
    <Description("Hier geben Sie die Nachricht für 'Projekt - Löschen' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Project_Delete() As String
        Get
            Return _msg_Project_Delete
        End Get
        Set(value As String)
            _msg_Project_Delete = value
        End Set
    End Property

    Private _msg_Project_Killed As String
    <Category("Project")>
    <Description("Hier geben Sie die Nachricht für 'Projekt - Bereits Gelöscht' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Project_Killed() As String
        Get
            Return _msg_Project_Killed
        End Get
        Set(value As String)
            _msg_Project_Killed = value
        End Set
    End Property

    Private _msg_Project_DoubleRecord As String
    <Category("Project")>
    <Description("Hier geben Sie die Nachricht für 'Projekt - Bereits Vorhanden' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Project_DoubleRecord() As String
        Get
            Return _msg_Project_DoubleRecord
        End Get
        Set(value As String)
            _msg_Project_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Saison"

    Private _btn_Saison As TextType
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Saison' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Saison As TextType
        Get
            Return _btn_Saison
        End Get
        Set(value As TextType)
            _btn_Saison = value
        End Set
    End Property

    Private _lbl_Saison_Headline As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Saison_Headline() As Text
        Get
            Return _lbl_Saison_Headline
        End Get
        Set(value As Text)
            _lbl_Saison_Headline = value
        End Set
    End Property

    Private _lbl_Saison_Headline_Register As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Saison_Headline_Register() As Text
        Get
            Return _lbl_Saison_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Saison_Headline_Register = value
        End Set
    End Property

    Private _lbl_Saison_Headline_Search As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Saison_Headline_Search() As Text
        Get
            Return _lbl_Saison_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Saison_Headline_Search = value
        End Set
    End Property

    Private _lbl_Saison_Headline_Selection As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Saison_Headline_Selection() As Text
        Get
            Return _lbl_Saison_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Saison_Headline_Selection = value
        End Set
    End Property

    Private _lbl_Saison_Matchcode As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Saison_Matchcode() As Text
        Get
            Return _lbl_Saison_Matchcode
        End Get
        Set(value As Text)
            _lbl_Saison_Matchcode = value
        End Set
    End Property

    Private _lbl_Saison_Year As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Jahresangabe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Saison_Year() As Text
        Get
            Return _lbl_Saison_Year
        End Get
        Set(value As Text)
            _lbl_Saison_Year = value
        End Set
    End Property

    Private _txt_Saison_Matchcode As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Saison - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Saison_Matchcode() As Text
        Get
            Return _txt_Saison_Matchcode
        End Get
        Set(value As Text)
            _txt_Saison_Matchcode = value
        End Set
    End Property

    Private _txt_Saison_Year As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Saison - Jahresangabe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Saison_Year() As Text
        Get
            Return _txt_Saison_Year
        End Get
        Set(value As Text)
            _txt_Saison_Year = value
        End Set
    End Property

    Private _lsv_Saison As Text
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Saison - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Saison() As Text
        Get
            Return _lsv_Saison
        End Get
        Set(value As Text)
            _lsv_Saison = value
        End Set
    End Property

    Private _lsv_clm_Saison_Matchcode As String
    <Category("Saison")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Saison - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Saison_Matchcode() As String
        Get
            Return _lsv_clm_Saison_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_Saison_Matchcode = value
        End Set
    End Property

    Private _msg_Saison_Delete As String
    <Category("Saison")>
    <Description("Hier geben Sie die Nachricht für 'Saison - Löschen' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Saison_Delete() As String
        Get
            Return _msg_Saison_Delete
        End Get
        Set(value As String)
            _msg_Saison_Delete = value
        End Set
    End Property

    Private _msg_Saison_Killed As String
    <Category("Saison")>
    <Description("Hier geben Sie die Nachricht für 'Saison - Bereits Gelöscht' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Saison_Killed() As String
        Get
            Return _msg_Saison_Killed
        End Get
        Set(value As String)
            _msg_Saison_Killed = value
        End Set
    End Property

    Private _msg_Saison_DoubleRecord As String
    <Category("Saison")>
    <Description("Hier geben Sie die Nachricht für 'Saison - Bereits Vorhanden' ein." & vbNewLine & _
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Saison_DoubleRecord() As String
        Get
            Return _msg_Saison_DoubleRecord
        End Get
        Set(value As String)
            _msg_Saison_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "SalesTax"

    Private _btn_SalesTax As TextType
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MwSt.-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_SalesTax As TextType
        Get
            Return _btn_SalesTax
        End Get
        Set(value As TextType)
            _btn_SalesTax = value
        End Set
    End Property

    Private _lbl_SalesTax_Headline As Text
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SalesTax_Headline() As Text
        Get
            Return _lbl_SalesTax_Headline
        End Get
        Set(value As Text)
            _lbl_SalesTax_Headline = value
        End Set
    End Property

    Private _lbl_SalesTax_Headline_Register As Text
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SalesTax_Headline_Register() As Text
        Get
            Return _lbl_SalesTax_Headline_Register
        End Get
        Set(value As Text)
            _lbl_SalesTax_Headline_Register = value
        End Set
    End Property

    Private _lbl_SalesTax_Headline_Search As Text
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_SalesTax_Headline_Search() As Text
        Get
            Return _lbl_SalesTax_Headline_Search
        End Get
        Set(value As Text)
            _lbl_SalesTax_Headline_Search = value
        End Set
    End Property

#End Region


End Class
