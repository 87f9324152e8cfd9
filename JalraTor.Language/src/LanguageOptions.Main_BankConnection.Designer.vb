Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
#Region "cls_Scope_List-Entries"
    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Ort der Bank' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_City() As Text
        Get
            Return _lbl_Main_BankConnection_City
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _lbl_Main_BankConnection_City = Value
            End If
        End Set
    End Property
    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Kontoinhaber' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_AccountHolder() As Text
        Get
            Return _lbl_Main_BankConnection_AccountHolder
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _lbl_Main_BankConnection_AccountHolder = Value
            End If
        End Set
    End Property
    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Konto-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_AccountNumber() As Text
        Get
            Return _lbl_Main_BankConnection_AccountNumber
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _lbl_Main_BankConnection_AccountNumber = Value
            End If
        End Set
    End Property
    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Internationale Informationen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_InternationalInformation() As Text
        Get
            Return _lbl_Main_BankConnection_InternationalInformation
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _lbl_Main_BankConnection_InternationalInformation = Value
            End If
        End Set
    End Property
    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - IBAN' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_IBAN() As Text
        Get
            Return _lbl_Main_BankConnection_IBAN
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _lbl_Main_BankConnection_IBAN = Value
            End If
        End Set
    End Property
    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SWIFT-Code' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SwiftCode() As Text
        Get
            Return _lbl_Main_BankConnection_SwiftCode
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _lbl_Main_BankConnection_SwiftCode = Value
            End If
        End Set
    End Property
    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - BIC' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_BIC() As Text
        Get
            Return _lbl_Main_BankConnection_BIC
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _lbl_Main_BankConnection_BIC = Value
            End If
        End Set
    End Property


    <ComponentModel.Category("Article_AdditionalInfo")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - FiBu-Konten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_FAAccount() As Text
        Get
            Return _lbl_Main_BankConnection_FAAccount
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_FAAccount = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Suche - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_Search_Headline() As Text
        Get
            Return _lbl_Main_BankConnection_Search_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_Search_Headline = Value
        End Set
    End Property


    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_Headline() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_Headline = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - erste Basisbuchung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_Basis() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_Basis
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_Basis = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - erste Basisbuchung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_Mandate() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_Mandate
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_Mandate = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Firmenlastsschriftmandat vorhanden?' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_MandateExist() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_MandateExist
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_MandateExist = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Firmenlastsschriftmandat Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_ManDatenumber() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_ManDatenumber
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_ManDatenumber = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Firmenlastsschriftmandat Datum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_MandateDate() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_MandateDate
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_MandateDate = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Widerruf' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_Revocation() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_Revocation
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_Revocation = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Widerruf - Datum des Widerrufs' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_Revocation_Date() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_Revocation_Date
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_Revocation_Date = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Widerruf - Info zum Widerrufs' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_Revocation_Info() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_Revocation_Info
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_Revocation_Info = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - SEPA - Allgemeine Informtion' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_SEPA_Info() As Text
        Get
            Return _lbl_Main_BankConnection_SEPA_Info
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_SEPA_Info = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Dokumente' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_Documents() As Text
        Get
            Return _lbl_Main_BankConnection_Documents
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_Documents = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Sammelbuchungen bei SEPA' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_BatchBooking() As Text
        Get
            Return _lbl_Main_BankConnection_BatchBooking
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_BatchBooking = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Geprüft - Info' ein." & vbCrLf &
        "Platzhalter #checkeddate# für Prüfdatum | #checkeduser# für Benutzer der die Prüfung durchgeführt hat")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_CheckedInfo_Checked() As Text
        Get
            Return _lbl_Main_BankConnection_CheckedInfo_Checked
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_CheckedInfo_Checked = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Bankverbindung - Geprüft - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_BankConnection_CheckedInfo_NotChecked() As Text
        Get
            Return _lbl_Main_BankConnection_CheckedInfo_NotChecked
        End Get
        Set(ByVal Value As Text)
            _lbl_Main_BankConnection_CheckedInfo_NotChecked = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Bankverbindung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_BankConnection() As TextType
        Get
            Return _btn_Main_BankConnection
        End Get
        Set(ByVal Value As TextType)
            _btn_Main_BankConnection = Value
        End Set
    End Property


    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Textfeldes für 'Haupt-Stammsatz - Bankverbindung - Land' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_State() As Text
        Get
            Return _txt_Main_BankConnection_State
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_State = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - SEPA - Firmenlastsschriftmandat Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_SEPA_Mandatenumber() As Text
        Get
            Return _txt_Main_BankConnection_SEPA_Mandatenumber
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_SEPA_Mandatenumber = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - SEPA - Firmenlastsschriftmandat Datum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
        ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_SEPA_MandateDate() As Text
        Get
            Return _txt_Main_BankConnection_SEPA_MandateDate
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_SEPA_MandateDate = Value
        End Set
    End Property

    <ComponentModel.Category("Article_AdditionalInfo")>
    <ComponentModel.Description(
            "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - FiBu-Konto (Inland)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_FAAccountInland() As Text
        Get
            Return _txt_Main_BankConnection_FAAccountInland
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_FAAccountInland = Value
        End Set
    End Property

    <ComponentModel.Category("Article_AdditionalInfo")>
    <ComponentModel.Description(
            "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - FiBu-Konto (Inland)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_FAAccountEurope() As Text
        Get
            Return _txt_Main_BankConnection_FAAccountEurope
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_FAAccountEurope = Value
        End Set
    End Property

    <ComponentModel.Category("Article_AdditionalInfo")>
    <ComponentModel.Description(
            "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - FiBu-Konto (Europäisches Ausland)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_FAAccountOverseas() As Text
        Get
            Return _txt_Main_BankConnection_FAAccountOverseas
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_FAAccountOverseas = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
            "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - Name der Bank' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_BankName() As Text
        Get
            Return _txt_Main_BankConnection_BankName
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_BankName = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - Bankleitzahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_BankCodeNumber() As Text
        Get
            Return _txt_Main_BankConnection_BankCodeNumber
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_BankCodeNumber = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - Ort' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_City() As Text
        Get
            Return _txt_Main_BankConnection_City
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_City = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - Kontoinhaber' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_AccountHolder() As Text
        Get
            Return _txt_Main_BankConnection_AccountHolder
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_AccountHolder = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - Konto-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_AccountNumber() As Text
        Get
            Return _txt_Main_BankConnection_AccountNumber
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_AccountNumber = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - Internationale Kontonummer der Bankverbindung (IBAN)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_IBAN() As Text
        Get
            Return _txt_Main_BankConnection_IBAN
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_IBAN = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - SWIFT-Code' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_SwiftCode() As Text
        Get
            Return _txt_Main_BankConnection_SwiftCode
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_SwiftCode = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
            "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - BIC-Code' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_BICCode() As Text
        Get
            Return _txt_Main_BankConnection_BICCode
        End Get
        Set(ByVal Value As Text)
            If Value IsNot Nothing Then
                _txt_Main_BankConnection_BICCode = Value
            End If
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - SEPA - Widerruf - Datum des Widerrufs' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
            ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_SEPA_Revocation_Date() As Text
        Get
            Return _txt_Main_BankConnection_SEPA_Revocation_Date
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_SEPA_Revocation_Date = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - SEPA - Widerruf - Info zum Widerrufs' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
            ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_SEPA_Revocation_Info() As Text
        Get
            Return _txt_Main_BankConnection_SEPA_Revocation_Info
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_SEPA_Revocation_Info = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bankverbindung - SEPA - Widerruf - Allgemeine Information' ein.")>
    <ComponentModel.DesignerSerializationVisibility(
            ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_BankConnection_SEPA_Info() As Text
        Get
            Return _txt_Main_BankConnection_SEPA_Info
        End Get
        Set(ByVal Value As Text)
            _txt_Main_BankConnection_SEPA_Info = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - geprüft' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_BankConnection_Checked() As String
        Get
            Return _lsv_clm_Main_BankConnection_Checked
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_BankConnection_Checked = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Bankleitzahl' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_BankConnection_BankCodeNumber() As String
        Get
            Return _lsv_clm_Main_BankConnection_BankCodeNumber
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_BankConnection_BankCodeNumber = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Kreditinstitut' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_BankConnection_BankName() As String
        Get
            Return _lsv_clm_Main_BankConnection_BankName
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_BankConnection_BankName = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Ort' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_BankConnection_BankCity() As String
        Get
            Return _lsv_clm_Main_BankConnection_BankCity
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_BankConnection_BankCity = Value
        End Set
    End Property

    <ComponentModel.Category("Main_BankConnection")>
    <ComponentModel.Description(
"Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt-Stammsatz - Bankverbindung - Konto-Inhaber' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_BankConnection_AccountHolder() As String
        Get
            Return _lsv_clm_Main_BankConnection_AccountHolder
        End Get
        Set(ByVal Value As String)
            _lsv_clm_Main_BankConnection_AccountHolder = Value
        End Set
    End Property

#End Region

End Class
