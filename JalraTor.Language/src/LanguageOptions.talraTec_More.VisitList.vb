' Holds the translatable texts for the talraTec_More area of LanguageOptions: message templates
' (msg_) that carry #…# placeholder tokens, list-view column captions (lsv_clm_) and tab-page
' captions (tab_, Other_). Each property is a plain get/set pair over a field with the same name
' and a leading underscore, with no validation, conversion or change notification, so whatever a
' caller or the grid stores comes back unchanged. All of them share the category "talraTec_More",
' a German Description for the translator, and DesignerSerializationVisibility.Content. The class
' implements iLanguage_KanBan, but no property in this part has an Implements clause.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "talraTec_More"

    ''' <summary>
    ''' Every text in this region is a plain property in the category "talraTec_More", so a
    ''' property grid that honours CategoryAttribute lists them all together. Changing the category
    ''' string on one property alone would split it off from the group. The Description appears
    ''' below the grid for the translator, and vbNewLine puts the placeholder hint on its own line.
    ''' This message offers #return#, #Zeit# and #Benutzer*; the hint is the only place here that
    ''' spells those tokens, so a translation should copy them exactly as listed.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Bereits Gelöscht' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_Killed As String
        Get
            ' Returns the stored template as it is, without replacing any placeholder, so
            ' #return#, #Zeit# and #Benutzer# come back literally and must be substituted wherever
            ' the text is used.
            Return _msg_talraTec_More_Killed
        End Get
        Set(value As String)
            ' Accepts any string, including Nothing or an empty one; nothing here checks that a
            ' translation still contains the tokens listed in the hint.
            _msg_talraTec_More_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This hint separates its entries with "|" and pairs each token with "=", not "-". #von# and
    ''' #bis# mark the two bounds of the range, so a template such as "Erlaubt: #von# bis #bis#"
    ''' needs both tokens filled in before it reads correctly.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Falscher Wertebereich' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch| #von# = Wert von| #bis# = Wert bis"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_FalseRange As String
        Get
            ' Plain read of the backing field, with no fallback when it has never been set.
            Return _msg_talraTec_More_FalseRange
        End Get
        Set(value As String)
            ' Stored unchanged. Dropping #von# or #bis# in a translation is not detected at this
            ' point.
            _msg_talraTec_More_FalseRange = value
        End Set
    End Property


    ''' <summary>
    ''' The only token offered for this duplicate-info message is #return#, so no record detail can
    ''' be inserted through a token listed here.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Info - Doppelte Info' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_NoDoubleRecords As String
        Get
            ' Returns the text as stored, and any #return# in it is still unreplaced.
            Return _msg_talraTec_More_NoDoubleRecords
        End Get
        Set(value As String)
            _msg_talraTec_More_NoDoubleRecords = value
        End Set
    End Property


    ''' <summary>
    ''' This is the delete message of the assortment-assignment group. That group has three members:
    ''' this one, msg_talraTec_More_DistributorAssortment_Killed and
    ''' msg_talraTec_More_NoDoubleAssortmentRecords. Like every _Delete message in this region, its
    ''' hint names #return# and nothing else.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Zuordnung der Sortimente - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorAssortment_Delete As String
        Get
            Return _msg_talraTec_More_DistributorAssortment_Delete
        End Get
        Set(value As String)
            ' Stored without trimming, so leading or trailing spaces entered in the grid become
            ' part of the message.
            _msg_talraTec_More_DistributorAssortment_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This description is word for word the one on msg_talraTec_More_Killed and
    ''' msg_talraTec_More_DistributorText_Killed. In the grid the three can only be told apart
    ''' by their property names. Editing one hint does not change the other two.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Bereits Gelöscht' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorAssortment_Killed As String
        Get
            Return _msg_talraTec_More_DistributorAssortment_Killed
        End Get
        Set(value As String)
            _msg_talraTec_More_DistributorAssortment_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the duplicate message of the assortment group. Its hint differs from those on
    ''' msg_talraTec_More_NoDoubleRecords and msg_talraTec_More_NoDoubleTextRecords only in the
    ''' quoted wording, and all three offer #return# alone.
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Nachricht für 'MORE - Zuordnung der Sortimente - Doppelte Sortiment-Zuordnung' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_NoDoubleAssortmentRecords As String
        Get
            ' Plain read of the assortment duplicate message.
            Return _msg_talraTec_More_NoDoubleAssortmentRecords
        End Get
        Set(value As String)
            _msg_talraTec_More_NoDoubleAssortmentRecords = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the text-assignment group, which has the same structure as the assortment group
    ''' above: a delete message, an already-deleted message and a duplicate message, with matching
    ''' hint wording.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Zuordnung der Texte - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorText_Delete As String
        Get
            ' Returns the delete message untouched.
            Return _msg_talraTec_More_DistributorText_Delete
        End Get
        Set(value As String)
            _msg_talraTec_More_DistributorText_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This is the already-deleted message of the text-assignment group. A translator who needs a
    ''' different hint for it has to change this Description itself.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Bereits Gelöscht' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorText_Killed As String
        Get
            ' Returns the template with #Zeit# and #Benutzer# still in place.
            Return _msg_talraTec_More_DistributorText_Killed
        End Get
        Set(value As String)
            ' Stored as given. The three already-deleted texts keep separate fields, so changing
            ' one leaves the others unchanged.
            _msg_talraTec_More_DistributorText_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the duplicate message of the text-assignment group. Its hint names only #return#.
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Nachricht für 'MORE - Zuordnung der Texte - Doppelte Text-Zuordnung' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_NoDoubleTextRecords As String
        Get
            Return _msg_talraTec_More_NoDoubleTextRecords
        End Get
        Set(value As String)
            _msg_talraTec_More_NoDoubleTextRecords = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the area-capture group. Its hint names Flächenerfassung, so in the grid its
    ''' entries can be told apart from the text-assignment group.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Flächenerfassung - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorArea_Delete As String
        Get
            ' Plain read of the area delete message.
            Return _msg_talraTec_More_DistributorArea_Delete
        End Get
        Set(value As String)
            _msg_talraTec_More_DistributorArea_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This already-deleted message offers the same three tokens as the other already-deleted
    ''' messages. Its hint, however, names the area capture, so it is the one entry of that kind
    ''' whose hint differs from the rest.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Nachricht für 'MORE - Flächenerfassung - Bereits Gelöscht' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorArea_Killed As String
        Get
            ' Returns the template with its #Zeit# and #Benutzer# tokens not yet replaced.
            Return _msg_talraTec_More_DistributorArea_Killed
        End Get
        Set(value As String)
            _msg_talraTec_More_DistributorArea_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The hint quotes 'Doppelte Text-Zuordnung', the same words used for
    ''' msg_talraTec_More_NoDoubleTextRecords, so only the Flächenerfassung prefix in the hint and
    ''' the property name separate the two.
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Nachricht für 'MORE - Flächenerfassung - Doppelte Text-Zuordnung' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorArea_NoDoubleTextRecords As String
        Get
            ' Plain read of the area duplicate message.
            Return _msg_talraTec_More_DistributorArea_NoDoubleTextRecords
        End Get
        Set(value As String)
            _msg_talraTec_More_DistributorArea_NoDoubleTextRecords = value
        End Set
    End Property
    ''' <summary>
    ''' This message has four tokens. #aktivalt# stands for the old Active value, #aktivneu# for the
    ''' new one, and #ds# for the affected customer-supplier info; #return# is the line break. The
    ''' "|" characters only separate the entries of the hint. The property name contains the segment
    ''' "talraTec_More" twice, and both the property and its field use that exact spelling.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Nachricht für 'MORE - Flächenerfassung - Aktiv wurde verändert' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch | #aktivalt# - für alter Wert Aktiv | #aktivneu# - für neuer Wert aktiv | #ds# - für betroffene Kunden-Lieferantinfo"),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_DistributorArea_talraTec_More_ActiveChanged As String
        Get
            ' Returns the template with all four tokens unreplaced.
            Return _msg_talraTec_More_DistributorArea_talraTec_More_ActiveChanged
        End Get
        Set(value As String)
            ' Stored unchanged. A translation that loses #aktivalt# or #aktivneu# would no longer
            ' show the old and new values, and nothing here detects that.
            _msg_talraTec_More_DistributorArea_talraTec_More_ActiveChanged = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view column captions start here. Each has a single-line Description without
    ''' vbNewLine and offers no placeholder at all.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Verband' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_Association As String
        Get
            ' Returns the column caption as stored.
            Return _lsv_clm_talraTec_More_Association
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_Association = value
        End Set
    End Property

    ''' <summary>
    ''' The caption for the 'Termin-Art' column. Like the captions around it, it is a single string
    ''' and has no token syntax.
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Termin-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_EventType As String
        Get
            Return _lsv_clm_talraTec_More_EventType
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_EventType = value
        End Set
    End Property

    ''' <summary>
    ''' The hint calls this column 'Service-Art' while the property name reads Dispatch. The grid
    ''' shows the name and the Description pane shows the hint.
    ''' </summary>
    <Category("talraTec_More"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Service-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_Dispatch As String
        Get
            Return _lsv_clm_talraTec_More_Dispatch
        End Get
        Set(value As String)
            ' Stored as given. Nothing here checks it against the other column captions for
            ' duplicates.
            _lsv_clm_talraTec_More_Dispatch = value
        End Set
    End Property

    ''' <summary>
    ''' The hint pairs this caption with 'Service-Art Aktiviert', which ties it to the Dispatch
    ''' column just above.
    ''' </summary>
    <Category("talraTec_More"),
 Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Service-Art Aktiviert' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_Active As String
        Get
            Return _lsv_clm_talraTec_More_Active
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_Active = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the ViewVisit captions for the three columns 'Bezeichnung', 'Wert' and 'Notiz'.
    ''' Their properties end in _Caption, _Value and _Note.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Bezeichnung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_ViewVisit_Caption As String
        Get
            Return _lsv_clm_talraTec_More_ViewVisit_Caption
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_ViewVisit_Caption = value
        End Set
    End Property

    ''' <summary>
    ''' This is the 'Wert' column of the ViewVisit group. It follows the same plain get/set pattern
    ''' as the other captions.
    ''' </summary>
    <Category("talraTec_More"),
 Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Wert' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_ViewVisit_Value As String
        Get
            Return _lsv_clm_talraTec_More_ViewVisit_Value
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_ViewVisit_Value = value
        End Set
    End Property

    ''' <summary>
    ''' This is the 'Notiz' column caption of the ViewVisit group.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Notiz' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_ViewVisit_Note As String
        Get
            Return _lsv_clm_talraTec_More_ViewVisit_Note
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_ViewVisit_Note = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the VisitList captions. The name keeps the spelling Planed, and the field has to
    ''' use exactly the same spelling.
    ''' </summary>
    <Category("talraTec_More"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Geplant' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Planed As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Planed
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Planed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the 'Datum' column of the visit list.
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Date As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Date
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Date = value
        End Set
    End Property

    ''' <summary>
    ''' This is the 'Kunde' caption of the visit list. The Customer_ columns that follow break the
    ''' customer into name, street, city, post code and country.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunde' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Customer As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Customer
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Customer = value
        End Set
    End Property

    ''' <summary>
    ''' The quoted customer texts in these hints contain double spaces, so searching for a hint has
    ''' to match them exactly.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunde  - Bezeichnung 1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Customer_Name1 As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Customer_Name1
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Customer_Name1 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the second customer name column. It matches Delivery_Name2 further down.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunde  - Bezeichnung  2' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Customer_Name2 As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Customer_Name2
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Customer_Name2 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer street column.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunde  - Straße' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Customer_Street As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Customer_Street
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Customer_Street = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer city column ('Ort').
    ''' </summary>
    <Category("talraTec_More"),
 Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunde  - Ort' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Customer_City As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Customer_City
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Customer_City = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer post-code column ('PLZ').
    ''' </summary>
    <Category("talraTec_More"),
 Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunde  - PLZ' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Customer_PostCode As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Customer_PostCode
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Customer_PostCode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer country column. Its hint uses the abbreviation 'LKZ'.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunde  - LKZ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Customer_Country As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Customer_Country
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Customer_Country = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the supplier columns, which mirror the customer block one for one. The MatchCode
    ''' property is described in its hint simply as 'Lieferant'.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lieferant' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Delivery_MatchCode As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Delivery_MatchCode
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Delivery_MatchCode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first supplier name column. It corresponds to Customer_Name1.
    ''' </summary>
    <Category("talraTec_More"),
   Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lieferant - Bezeichnung 1' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Delivery_Name1 As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Delivery_Name1
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Delivery_Name1 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the second supplier name column.
    ''' </summary>
    <Category("talraTec_More"),
  Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lieferant - Bezeichnung  2' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Delivery_Name2 As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Delivery_Name2
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Delivery_Name2 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier street column.
    ''' </summary>
    <Category("talraTec_More"),
  Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lieferant - Straße' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Delivery_Street As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Delivery_Street
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Delivery_Street = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier city column.
    ''' </summary>
    <Category("talraTec_More"),
  Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lieferant - Ort' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Delivery_City As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Delivery_City
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Delivery_City = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier post-code column.
    ''' </summary>
    <Category("talraTec_More"),
 Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lieferant - PLZ' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Delivery_PostCode As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Delivery_PostCode
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Delivery_PostCode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier country column. Like its customer counterpart, it uses 'LKZ'.
    ''' </summary>
    <Category("talraTec_More"),
  Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lieferant - LKZ' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Delivery_Country As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Delivery_Country
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Delivery_Country = value
        End Set
    End Property

    ''' <summary>
    ''' This is the 'Vertreter' column of the visit list.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Vertreter' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Agent As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_Agent
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' This is the 'Berichtsnotiz' column. The same wording appears in the hint for
    ''' Other_talraTec_More_ViewVisit_TpNote, which is a tab caption.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Berichtsnotiz' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_VisitNote As String
        Get
            Return _lsv_clm_talraTec_More_VisitList_VisitNote
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_VisitNote = value
        End Set
    End Property

    ''' <summary>
    ''' The hint labels this column 'Version' while the property name ends in Hash, so a maintainer
    ''' looking for it needs the name and a translator sees only 'Version'.
    ''' </summary>
    <Category("talraTec_More"),
Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Version' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_talraTec_More_VisitList_Hash As String
        Get
            ' Returns the caption as stored.
            Return _lsv_clm_talraTec_More_VisitList_Hash
        End Get
        Set(value As String)
            _lsv_clm_talraTec_More_VisitList_Hash = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only tab_ property in this region. In a grid sorted alphabetically within the
    ''' category, the prefix places it after the lsv_clm_ and msg_ entries and before none of the
    ''' Other_ ones, so the Other_ entries come first.
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des TabPage für 'Workflow - Programm - MORE' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_talraTec_More_WorkflowProgram_MORE As String
        Get
            Return _tab_talraTec_More_WorkflowProgram_MORE
        End Get
        Set(value As String)
            _tab_talraTec_More_WorkflowProgram_MORE = value
        End Set
    End Property

    ''' <summary>
    ''' The Other_ prefix groups these two tab-page captions of the ViewVisit view. In a grid sorted
    ''' by name, that prefix places them first in the category.
    ''' </summary>
    <Category("talraTec_More"),
     Description("Hier geben Sie die Beschriftung der TabPage für 'MORE - Bericht' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_TpVisit As String
        Get
            ' Returns the tab caption unchanged.
            Return _Other_talraTec_More_ViewVisit_TpVisit
        End Get
        Set(value As String)
            _Other_talraTec_More_ViewVisit_TpVisit = value
        End Set
    End Property

    ''' <summary>
    ''' This is the second ViewVisit tab caption, for the report note. It uses the same plain
    ''' get/set pattern.
    ''' </summary>
    <Category("talraTec_More"),
                Description("Hier geben Sie die Beschriftung der TabPage für 'MORE - Berichtsnotiz' ein."),
                DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_TpNote As String
        Get
            Return _Other_talraTec_More_ViewVisit_TpNote
        End Get
        Set(value As String)
            ' Stored as given, like every other text in this region.
            _Other_talraTec_More_ViewVisit_TpNote = value
        End Set
    End Property

#End Region

End Class
