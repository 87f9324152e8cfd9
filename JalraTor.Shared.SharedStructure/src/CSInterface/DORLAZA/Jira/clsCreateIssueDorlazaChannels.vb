Option Explicit On
Option Strict On

Namespace CSInterface.DORLAZA.Jira

    ''' <summary>
    ''' Property names are the Jira field ids and must keep their exact spelling; the German notes
    ''' give each field's label.
    ''' </summary>
    Public Class clsIssueByIssueTypeUniRegio
        Public Property summary As String
        Public Property customfield_12401 As Date?                 'Wunschtermin Auftragserledigung
        ''' <summary>
        ''' Every new instance starts with option 12004 "Neukunde", so callers must replace it for
        ''' any other customer kind.
        ''' </summary>
        Public Property customfield_12802 As New clsCustomFieldOption With {.id = "12004", .value = "Neukunde", .disabled = False, .self = "https://ticket.example/rest/api/2/customFieldOption/12004"} 'Kundenart
        Public Property customfield_10719 As String                 'Kundenname
        Public Property customfield_12800 As String
        Public Property customfield_12402 As String                 'Bearbeitungsfrist Kunde
        Public Property customfield_15700 As clsCustomFieldOption   'Kundenanschrift PLZ Ort
        Public Property customfield_15701 As String                 'Objektanschrift Strasse
        Public Property customfield_15702 As String                 'Objektanschrift PLZ und Ort
        Public Property customfield_12403 As String                 'Objektanschrift Anmerkung
        Public Property customfield_12404 As String                 'Standort Koordinaten
        Public Property customfield_12405 As clsCustomFieldOption   'Betriebsart
        Public Property customfield_30400 As String                 'Vorherig. Provider
        ''' <summary>
        ''' An array of options, so the field can carry several selections.
        ''' </summary>
        Public Property customfield_23702 As clsCustomFieldOption() 'Techn. Abklaerung noetig
        Public Property customfield_15801 As String()               'Kundenkontakt Hauptanschluss
        ''' <summary>
        ''' Decimal is not nullable, so an unset count still holds 0 and cannot be told apart from a
        ''' real zero; the same holds for 32 and 33.
        ''' </summary>
        Public Property customfield_21200 As Decimal                'Anzahl der Rufnummern
        Public Property customfield_21201 As clsCustomFieldOption   'Portierung
        Public Property customfield_16201 As clsCustomFieldOption   'Carrier
        Public Property customfield_12408 As clsCustomFieldOption   'Flex Festnetz
        Public Property customfield_12907 As clsCustomFieldOption   'DORLAZA
        Public Property customfield_15800 As String()               'Standortkontakt
        Public Property customfield_12900 As Decimal                'Messzaehlernummer Strom IST
        Public Property customfield_12902 As Decimal                'Anzahl Handsender
        Public Property description As String                       'Standortanschrift
        Public Property project As clsProject
        ''' <summary>
        ''' The preset issue type is what makes this class open a Uni-Regio ticket; callers normally
        ''' leave it as it is.
        ''' </summary>
        Public Property issuetype As New clsIssuetype With {.id = "11500", .name = "Uni-Regio"}
    End Class

    ''' <summary>
    ''' Unlike the Uni-Regio shape, this adds priority, a user field and a second requested date.
    ''' </summary>
    Public Class clsIssueByIssueTypeDorlazaChannels
        Public Property summary As String
        Public Property customfield_12802 As New clsCustomFieldOption With {.id = "12004", .value = "Neukunde", .disabled = False, .self = "https://ticket.example/rest/api/2/customFieldOption/12004"} 'Kundenart
        Public Property customfield_10719 As String                 'Kundenname
        Public Property customfield_12800 As String                 'Kundenanschrift Anmerkung
        Public Property priority As clsPriority
        Public Property customfield_15700 As clsCustomFieldOption   'Kundenanschrift PLZ Ort
        Public Property customfield_15701 As String                 'Objektanschrift Strasse
        Public Property customfield_15702 As String                 'Objektanschrift PLZ und Ort
        Public Property customfield_12403 As String                 'Objektanschrift Anmerkung
        Public Property customfield_12404 As String                 'Standort Koordinaten
        Public Property customfield_12405 As clsCustomFieldOption   'Betriebsart
        Public Property customfield_11200 As clsUser                'DORLAZA Kundendienste
        Public Property customfield_30400 As String                 'Vorherig. Provider
        Public Property customfield_19801 As clsCustomFieldOption() 'Anschlussart
        Public Property customfield_22300 As String                 'Kabeltyp
        Public Property customfield_21200 As Decimal                'Anzahl der Rufnummern
        Public Property customfield_21201 As clsCustomFieldOption   'Portierung
        Public Property customfield_18400 As String                 'Anzahl WLAN Extender
        Public Property customfield_15800 As String()               'Standortkontakt
        Public Property description As String                       'Standortanschrift
        Public Property customfield_21700 As String                 'Kundenanschrift Anmerkung
        Public Property customfield_10008 As String                 'Kundenanschrift
        Public Property customfield_27502 As String                 'Ansprechperson Verkauf
        Public Property customfield_27804 As clsCustomFieldOption() 'Netzwerkausbau techn. Abklaerung
        Public Property customfield_27805 As clsCustomFieldOption() 'Tech. Aufnahmeart
        Public Property customfield_12900 As Decimal                'Messzaehlernummer Strom IST
        Public Property customfield_12902 As Decimal                'Anzahl Handsender
        Public Property customfield_12401 As Date?                  'Wunschtermin Auftragserledigung
        Public Property customfield_13000 As Date?                  'Wunschtermin Anschlusstermin
        Public Property project As clsProject
        ''' <summary>
        ''' The preset issue type 13900 makes this class open an DORLAZA Channels ticket.
        ''' </summary>
        Public Property issuetype As New clsIssuetype With {.id = "13900", .name = "DORLAZA Channels"}
    End Class

    ''' <summary>
    ''' Jira's create-issue call expects the ticket values inside a "fields" object, so T is meant
    ''' to be one of the issue classes above and is posted wrapped in this class.
    ''' </summary>
    Public Class clsCreateIssue(Of T)
        Public Property fields As T
    End Class

End Namespace
