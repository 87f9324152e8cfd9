Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Main_Document"
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_Document_Position_Character_Set() As String
        Get
            Return Me._des_Main_Document_Position_Character_Set
        End Get
        Set(value As String)
            Me._des_Main_Document_Position_Character_Set = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Anzeige' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Anzeige' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_Document_Position_Character_SetDisplay() As String
        Get
            Return Me._des_Main_Document_Position_Character_SetDisplay
        End Get
        Set(value As String)
            Me._des_Main_Document_Position_Character_SetDisplay = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_Document_Position_Character_SetPosition() As String
        Get
            Return Me._des_Main_Document_Position_Character_SetPosition
        End Get
        Set(value As String)
            Me._des_Main_Document_Position_Character_SetPosition = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position Anzeige' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position Anzeige' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_Document_Position_Character_SetPositionDisplay() As String
        Get
            Return Me._des_Main_Document_Position_Character_SetPositionDisplay
        End Get
        Set(value As String)
            Me._des_Main_Document_Position_Character_SetPositionDisplay = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'kein Eintrag / keine Einträge' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'kein Eintrag / keine Einträge' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_NoEntry() As String
        Get
            Return Me._des_NoEntry
        End Get
        Set(value As String)
            Me._des_NoEntry = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Kein' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Kein' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_CashingGround_None() As String
        Get
            Return Me._des_Main_CashingGround_None
        End Get
        Set(value As String)
            Me._des_Main_CashingGround_None = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Nichtzahler' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Nichtzahler' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_CashingGround_NotPayer() As String
        Get
            Return Me._des_Main_CashingGround_NotPayer
        End Get
        Set(value As String)
            Me._des_Main_CashingGround_NotPayer = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Insolvent' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Insolvent' an."),
     System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_CashingGround_Insolvency() As String
        Get
            Return Me._des_Main_CashingGround_Insolvency
        End Get
        Set(value As String)
            Me._des_Main_CashingGround_Insolvency = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Rückholer' an.
    '''</summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Rückholer' an."),
    System.ComponentModel.Category("Main_Document")>
    Public Overrides Property des_Main_CashingGround_GetBack() As String
        Get
            Return Me._des_Main_CashingGround_GetBack
        End Get
        Set(value As String)
            Me._des_Main_CashingGround_GetBack = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - ohne Artikel' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - ohne Artikel' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_CommercialAgency_InputCharacter_WithoutArticle() As Text
        Get
            Return Me._mnu_Main_Document_CommercialAgency_InputCharacter_WithoutArticle
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_CommercialAgency_InputCharacter_WithoutArticle = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - mit Artikel' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - mit Artikel' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_CommercialAgency_InputCharacter_WithArticle() As Text
        Get
            Return Me._mnu_Main_Document_CommercialAgency_InputCharacter_WithArticle
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_CommercialAgency_InputCharacter_WithArticle = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Dunning1() As Text
        Get
            Return Me._mnu_Main_Document_Dunning1
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning1 = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung (Kopie)' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung (Kopie)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Dunning1Copy() As Text
        Get
            Return Me._mnu_Main_Document_Dunning1Copy
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning1Copy = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - 2. Mahnung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 2. Mahnung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Dunning2() As Text
        Get
            Return Me._mnu_Main_Document_Dunning2
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning2 = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - 2. Mahnung (Kopie)' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 2. Mahnung (Kopie)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Dunning2Copy() As Text
        Get
            Return Me._mnu_Main_Document_Dunning2Copy
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning2Copy = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - 3. Mahnung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 3. Mahnung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Dunning3() As Text
        Get
            Return Me._mnu_Main_Document_Dunning3
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning3 = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - 3. Mahnung (Kopie)' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 3. Mahnung (Kopie)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Dunning3Copy() As Text
        Get
            Return Me._mnu_Main_Document_Dunning3Copy
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Dunning3Copy = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Aufrufen' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Aufrufen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Show() As Text
        Get
            Return Me._mnu_Main_Document_Show
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Show = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Angebot-Eingabe' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Angebot-Eingabe' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Offering() As Text
        Get
            Return Me._mnu_Main_Document_Offering
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Offering = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Auftrag-Eingabe' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Auftrag-Eingabe' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Order() As Text
        Get
            Return Me._mnu_Main_Document_Order
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Order = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Lieferschein-Eingabe' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Lieferschein-Eingabe' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Delivery() As Text
        Get
            Return Me._mnu_Main_Document_Delivery
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Delivery = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Rechnung-Eingabe' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Rechnung-Eingabe' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Bill() As Text
        Get
            Return Me._mnu_Main_Document_Bill
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Bill = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Rechnung-Eingabe' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Rechnung-Eingabe' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Credit() As Text
        Get
            Return Me._mnu_Main_Document_Credit
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Credit = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Anfrage beim Lieferant' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Anfrage beim Lieferant' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Request() As Text
        Get
            Return Me._mnu_Main_Document_Request
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Request = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Bestellung beim Lieferant' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Bestellung beim Lieferant' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Booking() As Text
        Get
            Return Me._mnu_Main_Document_Booking
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Booking = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Anfrage - mit Nachbearbeitung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Anfrage - mit Nachbearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToRequest() As Text
        Get
            Return Me._mnu_Main_Document_ToRequest
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToRequest = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Angebot - mit Nachbearbeitung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Angebot - mit Nachbearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToOffering() As Text
        Get
            Return Me._mnu_Main_Document_ToOffering
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOffering = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Auftrag - mit Nachbearbeitung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Auftrag - mit Nachbearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToOrder() As Text
        Get
            Return Me._mnu_Main_Document_ToOrder
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOrder = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Lieferschein - mit Nachbearbeitung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Lieferschein - mit Nachbearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToDelivery() As Text
        Get
            Return Me._mnu_Main_Document_ToDelivery
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToDelivery = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Rechnung - mit Nachbearbeitung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Rechnung - mit Nachbearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToBill() As Text
        Get
            Return Me._mnu_Main_Document_ToBill
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBill = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Gutschrift - mit Nachbearbeitung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Gutschrift - mit Nachbearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToCredit() As Text
        Get
            Return Me._mnu_Main_Document_ToCredit
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToCredit = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Bestellung beim Lieferant - mit Nachbearbeitung' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Bestellung beim Lieferant - mit Nachbearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToBooking() As Text
        Get
            Return Me._mnu_Main_Document_ToBooking
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBooking = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Anfrage - Direkt' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Anfrage - Direkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToRequestFinish() As Text
        Get
            Return Me._mnu_Main_Document_ToRequestFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToRequestFinish = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Angebot - Direkt' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Angebot - Direkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToOfferingFinish() As Text
        Get
            Return Me._mnu_Main_Document_ToOfferingFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOfferingFinish = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Auftrag - Direkt' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Auftrag - Direkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToOrderFinish() As Text
        Get
            Return Me._mnu_Main_Document_ToOrderFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToOrderFinish = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Lieferschein - Direkt' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Lieferschein - Direkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToDeliveryFinish() As Text
        Get
            Return Me._mnu_Main_Document_ToDeliveryFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToDeliveryFinish = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Rechnung - Direkt' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Rechnung - Direkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToBillFinish() As Text
        Get
            Return Me._mnu_Main_Document_ToBillFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBillFinish = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Gutschrift - Direkt' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Gutschrift - Direkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToCreditFinish() As Text
        Get
            Return Me._mnu_Main_Document_ToCreditFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToCreditFinish = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Bestellung beim Lieferant - Direkt' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in Bestellung beim Lieferant - Direkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_ToBookingFinish() As Text
        Get
            Return Me._mnu_Main_Document_ToBookingFinish
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_ToBookingFinish = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Zahlungseingang buchen' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Zahlungseingang buchen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_IncomingPayments() As Text
        Get
            Return Me._mnu_Main_Document_IncomingPayments
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_IncomingPayments = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Status Rechtsanwalt setzen' ein.
    '''Platzhalter #date# - für Datum
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Status Rechtsanwalt setzen' ein." + ControlChars.NewLine +
                                       "Platzhalter #date# - für Datum"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_SetAdvocatState() As Text
        Get
            Return Me._mnu_Main_Document_SetAdvocatState
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_SetAdvocatState = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Mahnstatus setzen' ein.
    '''Platzhalter #date# - für Datum
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Mahnstatus setzen' ein." + ControlChars.NewLine +
                                       "Platzhalter #date# - für Datum"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_SetDunningInfoState() As Text
        Get
            Return Me._mnu_Main_Document_SetDunningInfoState
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_SetDunningInfoState = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - drucken' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - drucken' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Print() As Text
        Get
            Return Me._mnu_Main_Document_Print
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Print = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - Kopie (PDF) anzeigen' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - Kopie (PDF) anzeigen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_CopyPdf() As Text
        Get
            Return Me._mnu_Main_Document_CopyPdf
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_CopyPdf = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - per Mail versenden' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Ausgewählte(n) Beleg(e) - per Mail versenden' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Mail() As Text
        Get
            Return Me._mnu_Main_Document_Mail
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Mail = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in geöffneten Beleg' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Übernahme in geöffneten Beleg' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_TransferGeneral() As Text
        Get
            Return Me._mnu_Main_Document_TransferGeneral
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_TransferGeneral = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - nach oben verschieben' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - nach oben verschieben' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_Up() As Text
        Get
            Return Me._mnu_Main_Document_Position_Up
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Position_Up = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - nach unten verschieben' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - nach unten verschieben' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_Down() As Text
        Get
            Return Me._mnu_Main_Document_Position_Down
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Position_Down = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - löschen' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - löschen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_Delete() As Text
        Get
            Return Me._mnu_Main_Document_Position_Delete
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Position_Delete = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Positions-Nummern neu vergeben' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Positions-Nummern neu vergeben' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_Reorder() As Text
        Get
            Return Me._mnu_Main_Document_Position_Reorder
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Position_Reorder = value
        End Set
    End Property
    '''<summary>
    '''Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Einzelne Positions-Nummer manuell neu vergeben' ein.
    '''</summary>
    <System.ComponentModel.Category("Main_Document"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Einzelne Positions-Nummer manuell neu vergeben' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_SetPositionNumber() As Text
        Get
            Return Me._mnu_Main_Document_Position_SetPositionNumber
        End Get
        Set(value As Text)
            Me._mnu_Main_Document_Position_SetPositionNumber = value
        End Set
    End Property
#End Region

End Class
