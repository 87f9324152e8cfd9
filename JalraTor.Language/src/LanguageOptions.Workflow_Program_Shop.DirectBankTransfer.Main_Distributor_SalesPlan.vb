Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "DLL LanguageOptions - Sektion Auftrag - Bereich Hauptlieferant"

#Region "Hauptlieferant Umsatzplan"

#Region "Umsatzplan - Umsatzplan-Summe"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Umsatzplan-Summe' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Umsatzplan-Summe' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_SalesPlan_Sum() As Text
    Get
      ' This property is marked DesignerSerializationVisibility.Content, so designer-generated
      ' code does not assign a new value here. It reads this getter and writes into the members of
      ' the instance it returns, so the getter must hand back an existing instance whenever
      ' designer code runs.
      Return _lbl_Main_Distributor_SalesPlan_Sum
    End Get
    Set(value As Text)
      ' The designer does not call this setter for a Content property. Only runtime code does, and
      ' the assignment replaces whatever the designer code filled in. Nothing and any other value
      ' are stored without a check.
      _lbl_Main_Distributor_SalesPlan_Sum = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Umsatzplan-Aufteilung"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Umsatzplan-Aufteilung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Umsatzplan-Aufteilung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_SalesPlan_Split() As Text
    Get
      ' None of these properties has an Implements clause, so none of them belongs to
      ' iLanguage_KanBan even though the class implements it. Callers need a LanguageOptions
      ' reference to reach them.
      Return _lbl_Main_Distributor_SalesPlan_Split
    End Get
    Set(value As Text)
      _lbl_Main_Distributor_SalesPlan_Split = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Anzahl Kunden des Lieferanten - Gesamt"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Anzahl der hinterlegten Kunden des Lieferanten - Gesamt' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Anzahl der hinterlegten Kunden des Lieferanten - Gesamt' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_SalesPlan_CustomerCountComplete() As Text
    Get
      ' Its description calls this the total number of stored customers of the supplier. The
      ' counts with and without a sales plan have their own labels further down, and nothing here
      ' keeps the three captions consistent.
      Return _lbl_Main_Distributor_SalesPlan_CustomerCountComplete
    End Get
    Set(value As Text)
      _lbl_Main_Distributor_SalesPlan_CustomerCountComplete = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Umsatzplan aller hinterlegten Kunden - Gesamt"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Umsatzplan aller hinterlegten Kunden - Gesamt' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Umsatzplan aller hinterlegten Kunden - Gesamt' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_SalesPlan_CustomerSalesPlanComplete() As Text
    Get
      Return _lbl_Main_Distributor_SalesPlan_CustomerSalesPlanComplete
    End Get
    Set(value As Text)
      _lbl_Main_Distributor_SalesPlan_CustomerSalesPlanComplete = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Anzahl Kunden des Lieferanten - mit hinterlegten Umsatzplan"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Anzahl Kunden des Lieferanten - mit hinterlegten Umsatzplan' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Anzahl Kunden des Lieferanten - mit hinterlegten Umsatzplan' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_SalesPlan_CustomerCountWithSalesPlan() As Text
    Get
      ' Its description counts customers with a stored sales plan. The matching count without a
      ' plan follows as its own label.
      Return _lbl_Main_Distributor_SalesPlan_CustomerCountWithSalesPlan
    End Get
    Set(value As Text)
      _lbl_Main_Distributor_SalesPlan_CustomerCountWithSalesPlan = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Anzahl Kunden des Lieferanten - ohne hinterlegten Umsatzplan"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Anzahl Kunden des Lieferanten - ohne hinterlegten Umsatzplan' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Anzahl Kunden des Lieferanten - ohne hinterlegten Umsatzplan' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_SalesPlan_CustomerCountWithoutSalesPlan() As Text
    Get
      ' Its description counts customers without a stored sales plan, the counterpart of the
      ' previous label.
      Return _lbl_Main_Distributor_SalesPlan_CustomerCountWithoutSalesPlan
    End Get
    Set(value As Text)
      _lbl_Main_Distributor_SalesPlan_CustomerCountWithoutSalesPlan = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Umsatzplan-Summe"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Umsatzplan - Umsatzplan-Summe' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Umsatzplan - Umsatzplan-Summe' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_SalesPlan_Sum() As Text
    Get
      ' This is the caption of the input box. lbl_Main_Distributor_SalesPlan_Sum is a separate
      ' property for the label, even though both regions have the same name.
      Return _txt_Main_Distributor_SalesPlan_Sum
    End Get
    Set(value As Text)
      _txt_Main_Distributor_SalesPlan_Sum = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - SuperSpeed - Erfolgreich gelöscht"
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Löschen' ein.
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Löschen' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Distributor_SalesPlan_Delete() As String
    Get
      ' The text is returned exactly as stored, with #return# still literal. No line break is
      ' inserted here.
      Return _msg_Main_Distributor_SalesPlan_Delete
    End Get
    Set(ByVal value As String)
      ' The setter keeps #return# as typed and never checks that a placeholder is present, so a
      ' message without it is accepted.
      _msg_Main_Distributor_SalesPlan_Delete = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - SuperSpeed - Bereits Gelöscht"
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Bereits Gelöscht' ein.
  ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Bereits Gelöscht' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Distributor_SalesPlan_Killed() As String
    Get
      ' #return#, #Zeit# and #Benutzer# are returned literally and are not substituted here. When
      ' the surrounding words are translated, the tokens must stay exactly as written, German
      ' names included, or they no longer match what the description lists.
      Return _msg_Main_Distributor_SalesPlan_Killed
    End Get
    Set(ByVal value As String)
      _msg_Main_Distributor_SalesPlan_Killed = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Die Aufteilung beträgt nicht 100% und wird neu verteilt.'"
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Die Aufteilung beträgt nicht 100% und wird neu verteilt.
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Die Aufteilung beträgt nicht 100% und wird neu verteilt." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Distributor_SalesPlan_SetNewPercent() As String
    Get
      ' This is only the message shown when the split does not add up to 100 percent. Neither the
      ' percentage check nor the redistribution happens in this property.
      Return _msg_Main_Distributor_SalesPlan_SetNewPercent
    End Get
    Set(ByVal value As String)
      ' The text is stored unchanged. The 100 percent in the description belongs to the message
      ' wording, not to any rule this setter enforces.
      _msg_Main_Distributor_SalesPlan_SetNewPercent = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - SuperSpeed - auf alle hinterlegten Kunden dem Umsatzplan prozentual aufteilen"
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - auf alle hinterlegten Kunden dem Umsatzplan prozentual aufteilen
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - auf alle hinterlegten Kunden dem Umsatzplan prozentual aufteilen" & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Distributor_SalesPlan_SalesPlanToAllCustomer() As String
    Get
      ' Its description covers all stored customers of the supplier. The next message covers only
      ' customers who already have a sales plan, so swapping the two texts would misstate which
      ' customers get updated.
      Return _msg_Main_Distributor_SalesPlan_SalesPlanToAllCustomer
    End Get
    Set(ByVal value As String)
      _msg_Main_Distributor_SalesPlan_SalesPlanToAllCustomer = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - SuperSpeed - alle Kunden die einen Umsatzplan beim Lieferanten hinterlegt haben, prozentual aktualisieren"
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - alle Kunden die einen Umsatzplan beim Lieferanten hinterlegt haben, prozentual aktualisieren
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - alle Kunden die einen Umsatzplan beim Lieferanten hinterlegt haben, prozentual aktualisieren" & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Distributor_SalesPlan_SalesPlanToCustomerWithSalesPlan() As String
    Get
      ' Its description limits this message to customers who already have a sales plan with the
      ' supplier. Keep it distinct from the all-customers message above.
      Return _msg_Main_Distributor_SalesPlan_SalesPlanToCustomerWithSalesPlan
    End Get
    Set(ByVal value As String)
      _msg_Main_Distributor_SalesPlan_SalesPlanToCustomerWithSalesPlan = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - Datenübertragung ausgeführt"
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Datenübertragung ausgeführt
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Umsatzplan - Datenübertragung ausgeführt" & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Distributor_SalesPlan_SalesPlanToCustomer_Complete() As String
    Get
      ' The description refers to the completed data transfer of the sales plan to customers.
      ' #return# stays literal here, as in the other messages.
      Return _msg_Main_Distributor_SalesPlan_SalesPlanToCustomer_Complete
    End Get
    Set(ByVal value As String)
      _msg_Main_Distributor_SalesPlan_SalesPlanToCustomer_Complete = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - ContextMenu SplitPercent"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Haupt - Lieferant - Umsatzplan - Aufteilung in prozentual gleiche Teile' an.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Haupt - Lieferant - Umsatzplan - Aufteilung in prozentual gleiche Teile' an.")>
  Public Overridable Property ContextMenu_Main_Distributor_SalesPlan_SplitPercent() As String
    Get
      ' Unlike the Text properties, this one has no DesignerSerializationVisibility attribute and
      ' keeps the default. Designer code therefore writes the whole string through the setter. The
      ' description uses this text as the tooltip of a context menu entry.
      Return _ContextMenu_Main_Distributor_SalesPlan_SplitPercent
    End Get
    Set(value As String)
      ' Designer-generated code assigns here directly, and the value is stored unchanged. Nothing
      ' and an empty string pass through without a check.
      _ContextMenu_Main_Distributor_SalesPlan_SplitPercent = value
    End Set
  End Property
#End Region

#Region "Umsatzplan - ContextMenu ContextMenu_Main_Distributor_SalesPlan_SplitInputToPercent"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Haupt - Lieferant - Umsatzplan - Aufteilung der Eingabe auf 100 %' an.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_SalesPlan")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Haupt - Lieferant - Umsatzplan - Aufteilung der Eingabe auf 100 %' an.")>
  Public Overridable Property ContextMenu_Main_Distributor_SalesPlan_SplitInputToPercent() As String
    Get
      Return _ContextMenu_Main_Distributor_SalesPlan_SplitInputToPercent
    End Get
    Set(value As String)
      _ContextMenu_Main_Distributor_SalesPlan_SplitInputToPercent = value
    End Set
  End Property
#End Region

#End Region

#End Region

#Region "WorkFlow Programm - Shop Sofortüberweisung Payment"

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer() As Text
    Get
      ' The category string "Workflow_Program_Shop" groups every property of this section in the
      ' property editor. One changed character moves a property into a group of its own.
      Return _lbl_Workflow_Program_ShopDirectBankTransfer
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Kundennummer"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Kundennummer' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Kundennummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_CustomerNumber() As Text
    Get
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_CustomerNumber
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_CustomerNumber = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Projekt-Nummer"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Nummer' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Nummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_ProjectNumber() As Text
    Get
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_ProjectNumber
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_ProjectNumber = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Projekt-Passwort"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Passwort' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_ProjectPassword() As Text
    Get
      ' Its description makes this the label caption. The password itself is never read or stored
      ' by this property.
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_ProjectPassword
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_ProjectPassword = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Benachrichtigungs-Passwort"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Benachrichtigungs-Passwort' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Benachrichtigungs-Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_InformationPassword() As Text
    Get
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_InformationPassword
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_InformationPassword = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Erfolgs-Link"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Erfolgs-Link' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Erfolgs-Link' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_ResultLink() As Text
    Get
      ' The description calls this the success link. This is only its label caption, not the link
      ' itself.
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_ResultLink
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_ResultLink = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Abbruch-Link"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Abbruch-Link' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Abbruch-Link' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_CancelLink() As Text
    Get
      ' This is only the label caption for the cancel link. No link value is kept here.
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_CancelLink
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_CancelLink = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Icon (Logo)"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Icon (Logo)' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Icon (Logo)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_Icon() As Text
    Get
      ' This is the label caption for the icon (logo). Selecting and removing the icon have
      ' separate caption properties below.
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_Icon
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_Icon = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Icon Auswahl"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Icon Auswahl' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Icon Auswahl' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_Icon_Selection() As Text
    Get
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_Icon_Selection
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_Icon_Selection = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : Label - Sofortüberweisung - Icon Entfernen"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Icon Entfernen' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Sofortüberweisung - Icon Entfernen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopDirectBankTransfer_Icon_Remove() As Text
    Get
      Return _lbl_Workflow_Program_ShopDirectBankTransfer_Icon_Remove
    End Get
    Set(value As Text)
      _lbl_Workflow_Program_ShopDirectBankTransfer_Icon_Remove = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : TextBox - Sofortüberweisung - Kundennummer"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Kundennummer' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Kundennummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_ShopDirectBankTransfer_CustomerNumber() As Text
    Get
      Return _txt_Workflow_Program_ShopDirectBankTransfer_CustomerNumber
    End Get
    Set(value As Text)
      _txt_Workflow_Program_ShopDirectBankTransfer_CustomerNumber = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : TextBox - Sofortüberweisung - Projekt-Nummer"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Nummer' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Nummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_ShopDirectBankTransfer_ProjectNumber() As Text
    Get
      Return _txt_Workflow_Program_ShopDirectBankTransfer_ProjectNumber
    End Get
    Set(value As Text)
      _txt_Workflow_Program_ShopDirectBankTransfer_ProjectNumber = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : TextBox - Sofortüberweisung - Projekt-Passwort"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Passwort' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Projekt-Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_ShopDirectBankTransfer_ProjectPassword() As Text
    Get
      ' This holds the caption of the password box. This accessor never reads or checks what is
      ' typed into the box.
      Return _txt_Workflow_Program_ShopDirectBankTransfer_ProjectPassword
    End Get
    Set(value As Text)
      _txt_Workflow_Program_ShopDirectBankTransfer_ProjectPassword = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : TextBox - Sofortüberweisung - Benachrichtigungs-Passwort"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Benachrichtigungs-Passwort' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Benachrichtigungs-Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_ShopDirectBankTransfer_InformationPassword() As Text
    Get
      ' As with the project password, only the caption of the box is kept here, not the
      ' notification password.
      Return _txt_Workflow_Program_ShopDirectBankTransfer_InformationPassword
    End Get
    Set(value As Text)
      _txt_Workflow_Program_ShopDirectBankTransfer_InformationPassword = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : TextBox - Sofortüberweisung - Erfolgs-Link"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Erfolgs-Link' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Erfolgs-Link' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_ShopDirectBankTransfer_ResultLink() As Text
    Get
      ' This holds the caption of the success link box. Nothing here checks the link that is
      ' entered.
      Return _txt_Workflow_Program_ShopDirectBankTransfer_ResultLink
    End Get
    Set(value As Text)
      _txt_Workflow_Program_ShopDirectBankTransfer_ResultLink = value
    End Set
  End Property
#End Region

#Region "Shop - Sofortüberweisung : TextBox - Sofortüberweisung - Abbruch-Link"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Abbruch-Link' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Sofortüberweisung - Abbruch-Link' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Workflow_Program_ShopDirectBankTransfer_CancelLink() As Text
    Get
      ' This holds the caption of the cancel link box. Nothing here checks the link that is
      ' entered.
      Return _txt_Workflow_Program_ShopDirectBankTransfer_CancelLink
    End Get
    Set(value As Text)
      _txt_Workflow_Program_ShopDirectBankTransfer_CancelLink = value
    End Set
  End Property
#End Region

#End Region

#Region "Suche - Filter - Umsatz"

#Region "Suche - Filter - Umsatz - Überschrift"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Search_Filter_SalesVolume_Headline() As Text
    Get
      ' The category string is "Report_SearchFilter_SalesVolume", while the descriptions say
      ' 'Report' or 'Suche'. Grouping in the property editor follows the exact category string
      ' only, so it has to be identical on every property of this section.
      Return _lbl_Search_Filter_SalesVolume_Headline
    End Get
    Set(value As Text)
      _lbl_Search_Filter_SalesVolume_Headline = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Hauptauswahl"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Hauptauswahl' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Hauptauswahl' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Search_Filter_SalesVolume_Main() As Text
    Get
      ' The label for 'Hauptauswahl'. The check box with the same target has its own property at
      ' the end of this section.
      Return _lbl_Search_Filter_SalesVolume_Main
    End Get
    Set(value As Text)
      _lbl_Search_Filter_SalesVolume_Main = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Zeitraum"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Zeitraum' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Zeitraum' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Search_Filter_SalesVolume_Period() As Text
    Get
      Return _lbl_Search_Filter_SalesVolume_Period
    End Get
    Set(value As Text)
      _lbl_Search_Filter_SalesVolume_Period = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Volumen"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Volumen' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Volumen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Search_Filter_SalesVolume_Volume() As Text
    Get
      Return _lbl_Search_Filter_SalesVolume_Volume
    End Get
    Set(value As Text)
      _lbl_Search_Filter_SalesVolume_Volume = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Umsatzauswahl"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Umsatzauswahl' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Umsatz - Umsatzauswahl' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Search_Filter_SalesVolume_SumType() As Text
    Get
      ' Its description calls this label 'Umsatzauswahl', even though the name says SumType.
      Return _lbl_Search_Filter_SalesVolume_SumType
    End Get
    Set(value As Text)
      _lbl_Search_Filter_SalesVolume_SumType = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Zeitraum von"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Zeitraum von' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Zeitraum von' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Search_Filter_SalesVolume_PeriodFrom() As Text
    Get
      ' This is only the caption of the start-of-period box. No ordering between the start and end
      ' dates is checked here.
      Return _txt_Search_Filter_SalesVolume_PeriodFrom
    End Get
    Set(value As Text)
      _txt_Search_Filter_SalesVolume_PeriodFrom = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Zeitraum bis"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Zeitraum bis' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Zeitraum bis' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Search_Filter_SalesVolume_PeriodTo() As Text
    Get
      ' The caption of the end-of-period box. It is stored independently of
      ' txt_Search_Filter_SalesVolume_PeriodFrom.
      Return _txt_Search_Filter_SalesVolume_PeriodTo
    End Get
    Set(value As Text)
      _txt_Search_Filter_SalesVolume_PeriodTo = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Umsatz von"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Umsatz von' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Umsatz von' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Search_Filter_SalesVolume_VolumeFrom() As Text
    Get
      ' This is only the caption of the lower sales bound. No numeric range is checked here.
      Return _txt_Search_Filter_SalesVolume_VolumeFrom
    End Get
    Set(value As Text)
      _txt_Search_Filter_SalesVolume_VolumeFrom = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Umsatz bis"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Umsatz bis' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suche - Filter - Umsatz - Umsatz bis' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Search_Filter_SalesVolume_VolumeTo() As Text
    Get
      ' The caption of the upper sales bound. No rule ties it to
      ' txt_Search_Filter_SalesVolume_VolumeFrom.
      Return _txt_Search_Filter_SalesVolume_VolumeTo
    End Get
    Set(value As Text)
      _txt_Search_Filter_SalesVolume_VolumeTo = value
    End Set
  End Property
#End Region

#Region "Suche - Filter - Umsatz - Hauptauswahl"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Umsatz - Hauptauswahl' ein.
  ''' </summary>
  <System.ComponentModel.Category("Report_SearchFilter_SalesVolume")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Umsatz - Hauptauswahl' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property chk_Search_Filter_SalesVolume_Main() As Text
    Get
      ' This check box caption and lbl_Search_Filter_SalesVolume_Main share the description target
      ' 'Hauptauswahl' and the region name. They are still separate properties that differ only by
      ' prefix.
      Return _chk_Search_Filter_SalesVolume_Main
    End Get
    Set(value As Text)
      _chk_Search_Filter_SalesVolume_Main = value
    End Set
  End Property
#End Region

#End Region

End Class
