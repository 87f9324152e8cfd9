Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Drittanbieter"

#Region "Main"

#Region "Main_Association_AdditionalInfo"

#Region "Textbox"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Passwort' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_Password As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Wiederholung Passwort' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Wiederholung Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_PasswordResume As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Eintritt-Datum' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Eintritt-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_AssociationSince As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Austritt-Datum' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Austritt-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_AssociationTill As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Sonstige Informationen' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Sonstige Informationen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_OtherInfo1 As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Sonstige Informationen' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Sonstige Informationen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_OtherInfo2 As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Sonstige Informationen' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Sonstige Informationen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_OtherInfo3 As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Kostenstelle' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband-Zusatzinformation - Kostenstelle' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Association_AdditionalInfo_CostCentre As Text
#End Region


#Region "Labels - General"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Farbeinstellung - Überschrift' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Farbeinstellung - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_ColorAdjustment_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Hintergrundfarbe' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Hintergrundfarbe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_BackColor As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Schriftfarbe' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Schriftfarbe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_FontColor As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Outlook-Farbe' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für ''Verband-Zusatzinformation - Outlook-Farbe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Association_AdditionalInfo_OutlookColor As Text
#End Region

#Region "Buttons"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Verband-Zusatz' ein.
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Verband-Zusatz' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Association_AdditionalInfo As TextType
        Get
            ' This returns Nothing until a non-Nothing value has been assigned, because the
            ' backing field has no initializer. After that first assignment it can no longer
            ' become Nothing through the setter. Callers reading it on a fresh instance must allow
            ' for Nothing. With DesignerSerializationVisibility.Content, the designer reads this
            ' getter to reach the members of the returned object.
            Return _btn_Main_Association_AdditionalInfo
        End Get
        Set(value As TextType)
            ' Assigning Nothing is silently ignored and the previous caption stays in place, so
            ' this property cannot be cleared through its setter. The auto-implemented TextType
            ' properties in this class, such as btn_Main_Paper and btn_Login, accept Nothing and
            ' differ in this respect. A property editor or deserializer that writes Nothing here
            ' leaves the old value untouched. The Is Nothing test also requires TextType to be a
            ' reference type, so changing it to a Structure would stop this line from compiling.
            If value Is Nothing Then Return
            ' This is the only assignment of the backing field in the shown code, so the rule
            ' above holds only while every write goes through this setter. Because the property is
            ' Overridable, a derived class that overrides the setter drops the Nothing check
            ' unless it repeats it.
            _btn_Main_Association_AdditionalInfo = value
        End Set
    End Property
    ''' <summary>
    ''' This field holds the current caption for the association-additional-info button. It is
    ''' Nothing until the first non-Nothing assignment. Assigning Nothing to it directly would
    ''' bypass the check in the setter.
    ''' </summary>
    Private _btn_Main_Association_AdditionalInfo As TextType
#End Region
#Region "Informationen - Messages"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Verband-Zusatzinformation - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Nachricht für 'Verband-Zusatzinformation - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Association_AdditionalInfo_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Verband-Nummer - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Main_Association_AdditionalInfo"), Description("Hier geben Sie die Nachricht für 'Verband-Nummer - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Association_AdditionalInfo_DoubleRecord_AssociationNumber As String

#End Region

#End Region


#Region "Main_User_AdditionalInfo"
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Verband - Passwort-Wiederholung stimmt nicht überein' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Main_User_AdditionalInfo"), Description("Hier geben Sie die Nachricht für 'Verband - Passwort-Wiederholung stimmt nicht überein' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Association_AdditionalInfo_PasswordUnlike As String
#End Region

#Region "Main_Paper"
#Region "Buttons"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Dokumente' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Dokumente' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Paper As TextType
#End Region
#Region "Labels - General"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Überschrift' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Paper_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Überschrift' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Paper_Headline_Register As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Name' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Paper_Name As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - URL' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - URL' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Paper_URL As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Name' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Dokumente - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Paper_Description As Text
#End Region

#Region "Textbox"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Dokumente - Name' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Dokumente - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Paper_Name As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Dokumente - URL' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Dokumente - URL' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Paper_URL As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Dokumente - Name' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Dokumente - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Paper_Description As Text
#End Region
#Region "ListView-Columns"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Dokumente - Dokumentname' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Dokumente - Dokumentname' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Paper_Name As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Dokumente - Dokument-URL' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Dokumente - Dokument-URL' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Paper_URL As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Dokumente - Dokument-Beschreibung' ein.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Dokumente - Dokument-Beschreibung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Paper_Description As String
#End Region
#Region "Informationen - Messages"
    ''' <summary>
    ''' Hier geben Sie die Frage für 'Haupt - Dokumente - Löschen der Dokumente Informationen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Frage für 'Haupt - Dokumente - Löschen der Dokumente Informationen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Paper_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Haupt - Dokumente - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Nachricht für 'Haupt - Dokumente - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Paper_Killed As String


    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Haupt - Dokumente - Doppelte Dokumente Information' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Nachricht für 'Haupt - Dokumente - Doppelte Dokumente Information' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Paper_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Haupt - Dokumente - Dokument existiert nicht' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Main_Paper"), Description("Hier geben Sie die Nachricht für 'Haupt - Dokumente - Dokument existiert nicht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Paper_NotExist As String
#End Region
#End Region

#End Region
#End Region


#Region "Formular"

#Region "Login"
#Region "Buttons"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Login - anmelden' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - anmelden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Login As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Updateprüfung' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Updateprüfung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Login_Update As TextType
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Login -  Lizenz hinzufügen' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login -  Lizenz hinzufügen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Login_AddLicence As TextType
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Versionsinfo' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Versionsinfo' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Login_UpdateInfo As TextType
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Login - Verbindungsaufbau abbrechen' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Login - Verbindungsaufbau abbrechen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Login_CancelReconnect As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Server wechseln' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Server wechseln' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Login_ChangeServer As TextType

#End Region
#Region "Labels - General"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Lizenz freischalten - Überschrift' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lizenz freischalten - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_LicenceActivate_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Verbindung fehlgeschlagen - Überschrift' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Verbindung fehlgeschlagen - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_Reconnect_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Update wird benötigt - Überschrift' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Update wird benötigt - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_UpdateRequired_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Update verfügbar (Einzelplatz) - Überschrift' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Update verfügbar (Einzelplatz) - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_UpdateAvailable_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Updateinfo - Überschrift' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Updateinfo - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_UpdateInfo_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Datenabgleich - Überschrift' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Datenabgleich - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_SyncDatabase_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Lizenz-Nummer' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lizenz-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_LicenceNumber As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Passwort' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_Password As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Lokale Version' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lokale Version' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_LocalVersion As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Login - Neue Version' ein.
    ''' </summary>
    <Category("Login"), Description("Hier geben Sie die Beschriftung des Labels für 'Login - Neue Version' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Login_ServerVersion As Text
#End Region
#End Region


#End Region
End Class
