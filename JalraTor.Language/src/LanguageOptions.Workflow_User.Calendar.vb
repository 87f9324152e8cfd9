Imports System.ComponentModel
Imports JalraTor.NETFramework.HelpFunctions
Imports JalraTor.WPFTools

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow - User - KanBan"
#Region "General"


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - KanBan - Standard-KanBan' ein.
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - KanBan - Standard-KanBan' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_KanBan_DefaultKanBan() As Text
        Get
            ' With Content serialization the designer does not call the setter. It writes the
            ' caption's nested values into the object this getter returns. The getter must
            ' therefore return the same stored instance on every call, or edits made in the
            ' property grid are lost.
            Return Me._txt_Workflow_User_KanBan_DefaultKanBan
        End Get
        Set(value As Text)
            ' The value is stored as given, with no check. If Nothing is stored, the getter
            ' returns Nothing, and the designer then has no object to write the nested caption
            ' values into.
            Me._txt_Workflow_User_KanBan_DefaultKanBan = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - KanBan - Hintergrund - Bild' ein.
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - KanBan - Hintergrund - Bild' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_KanBan_Background_Image() As Text
        Get
            ' The property is Overridable, so a language class derived from this one can
            ' replace the getter and setter to supply its own wording. The base version only
            ' stores and returns the field.
            Return Me._txt_Workflow_User_KanBan_Background_Image
        End Get
        Set(value As Text)
            ' The property name is what designer-generated code refers to when it sets this
            ' caption. Renaming it leaves those references pointing at a name that no longer
            ' exists. The Category string only decides where the entry appears in the property
            ' grid.
            Me._txt_Workflow_User_KanBan_Background_Image = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - KanBan' ein.
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - KanBan' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_KanBan_General() As String
        Get
            ' The tab-page caption is a plain String, unlike the Text captions in this region.
            ' It holds one wording and has no nested values for the designer to write into.
            Return Me._tab_Workflow_User_KanBan_General
        End Get
        Set(value As String)
            Me._tab_Workflow_User_KanBan_General = value
        End Set
    End Property
#End Region
#End Region

#Region "Workflow - User - Calendar"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Arbeitszeit - Angabe der Arbeitszeit' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Arbeitszeit - Angabe der Arbeitszeit' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_WorkingHours_Headline() As Text
        Get
            ' The working-hours headline is independent of the From and Till captions below.
            ' Each of the three needs its own wording.
            Return Me._lbl_Workflow_User_Calendar_WorkingHours_Headline
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_WorkingHours_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Arbeitszeit - Beginn' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Arbeitszeit - Beginn' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_WorkingHours_From() As Text
        Get
            ' The Description attribute text is what the property grid shows for this entry.
            ' The summary above only feeds the editor's tooltips, so a wording change has to
            ' be made in both places.
            Return Me._lbl_Workflow_User_Calendar_WorkingHours_From
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_WorkingHours_From = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Arbeitszeit - Ende' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Arbeitszeit - Ende' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_WorkingHours_Till() As Text
        Get
            Return Me._lbl_Workflow_User_Calendar_WorkingHours_Till
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_WorkingHours_Till = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Arbeitszeit - Arbeitswoche' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Arbeitszeit - Arbeitswoche' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_WorkingHours_WorkWeek() As Text
        Get
            Return Me._lbl_Workflow_User_Calendar_WorkingHours_WorkWeek
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_WorkingHours_WorkWeek = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Einstellungen von HV-Lieferungen' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Einstellungen von HV-Lieferungen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_CommercialAgency_Headline() As Text
        Get
            ' The delivery-settings headlines for HV and Faktura deliveries are separate
            ' properties. Each heading can be worded on its own.
            Return Me._lbl_Workflow_User_Calendar_CommercialAgency_Headline
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_CommercialAgency_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Einstellungen von Faktura-Lieferungen' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Einstellungen von Faktura-Lieferungen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_Billing_Headline() As Text
        Get
            Return Me._lbl_Workflow_User_Calendar_Billing_Headline
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_Billing_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Anzeige-Art' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Anzeige-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_ShowType() As Text
        Get
            ' The general display-type label and the calendar-week display-type label below
            ' are two captions with two fields. Setting one does not fill the other.
            Return Me._lbl_Workflow_User_Calendar_ShowType
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_ShowType = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Calendar_ShowType_CalendarWeek() As Text
        Get
            Return Me._lbl_Workflow_User_Calendar_ShowType_CalendarWeek
        End Get
        Set(value As Text)
            Me._lbl_Workflow_User_Calendar_ShowType_CalendarWeek = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Kalender' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Kalender' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Calendar_General() As String
        Get
            ' This is the calendar's tab-page caption, a plain String like the KanBan tab
            ' caption above. It is separate from the calendar's label captions, so the tab
            ' title and the headings inside the page can differ.
            Return Me._tab_Workflow_User_Calendar_General
        End Get
        Set(value As String)
            Me._tab_Workflow_User_Calendar_General = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Montags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Montags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Monday As Text
        Get
            ' The seven check-box captions for the work week are kept apart from the seven
            ' radio-button captions for the calendar-week display further down. Check boxes
            ' allow several days at once and radio buttons allow one, so the same day can need
            ' different wording in each set.
            Return Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Monday
        End Get
        Set(value As Text)
            Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Monday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Dienstags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Dienstags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Tuesday As Text
        Get
            Return Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Tuesday
        End Get
        Set(value As Text)
            Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Tuesday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Mittwochs
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Mittwochs"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Wednesday As Text
        Get
            Return Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Wednesday
        End Get
        Set(value As Text)
            Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Wednesday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Donnerstags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Donnerstags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Thursday As Text
        Get
            Return Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Thursday
        End Get
        Set(value As Text)
            Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Thursday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Freitags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Freitags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Friday As Text
        Get
            Return Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Friday
        End Get
        Set(value As Text)
            Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Friday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Samstags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Samstags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Saturday As Text
        Get
            Return Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Saturday
        End Get
        Set(value As Text)
            Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Saturday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Sonntags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung einer CheckBox für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Sonntags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Sunday As Text
        Get
            Return Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Sunday
        End Get
        Set(value As Text)
            Me._chk_Workflow_User_Calendar_WorkingHours_WorkWeek_Sunday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art - Liefertermin - kein Anzeige
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art - Liefertermin - kein Anzeige"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_None As Text
        Get
            ' None, ExpectedDelivery and DesireDelivery label the alternatives of one
            ' delivery-date choice. Adding another alternative needs its own caption property
            ' here, with its own backing field.
            Return Me._rad_Workflow_User_Calendar_ShowType_None
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_None = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art - Liefertermin - Voraussichtliches Lieferdatum
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art - Liefertermin - Voraussichtliches Lieferdatum"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_ExpectedDelivery As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_ExpectedDelivery
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_ExpectedDelivery = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art - Liefertermin - Wunsch Liefertermin
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art - Liefertermin - Wunsch Liefertermin"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_DesireDelivery As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_DesireDelivery
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_DesireDelivery = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Ganze Woche
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Ganze Woche"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Week As Text
        Get
            ' The Week caption comes before the seven single-day captions. Those run Monday to
            ' Sunday, the same order as the check-box set above. Keeping both sets in this
            ' order lets a day be matched by position between them.
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Week
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Week = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Montags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Montags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Monday As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Monday
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Monday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Dienstags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Dienstags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Tuesday As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Tuesday
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Tuesday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Mittwochs
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Mittwochs"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Wednesday As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Wednesday
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Wednesday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Donnerstags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Donnerstags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Thursday As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Thursday
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Thursday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Freitags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Freitags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Friday As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Friday
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Friday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Samstags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Samstags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Saturday As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Saturday
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Saturday = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Sonntags
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Kalender - Anzeige-Art bei Kalenderwoche - Sonntags"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_Calendar_ShowType_CalendarWeek_Sunday As Text
        Get
            Return Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Sunday
        End Get
        Set(value As Text)
            Me._rad_Workflow_User_Calendar_ShowType_CalendarWeek_Sunday = value
        End Set
    End Property
#End Region
#Region "System_ExportImport"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Export-Import - Export - Start' ein.
    ''' </summary>
    <Category("ExportImport"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Export-Import - Export - Start' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btnExportImport_Export_Start() As TextType
        Get
            ' This button caption is typed TextType, while the labels around it are typed
            ' Text. Like them, it is serialized as Content, so the getter must also return the
            ' stored instance for the designer to fill.
            Return Me._btnExportImport_Export_Start
        End Get
        Set(value As TextType)
            Me._btnExportImport_Export_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Überschrift' ein.
    ''' </summary>
    <Category("ExportImport"),
     Description("Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportImport_Customer_Export_Headline() As Text
        Get
            Return Me._lbl_ExportImport_Customer_Export_Headline
        End Get
        Set(value As Text)
            Me._lbl_ExportImport_Customer_Export_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Info' ein.
    ''' </summary>
    <Category("ExportImport"),
     Description("Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportImport_Customer_Export_Info() As Text
        Get
            ' The customer export info caption sits next to its headline but in its own field.
            ' Replacing one leaves the other unchanged.
            Return Me._lbl_ExportImport_Customer_Export_Info
        End Get
        Set(value As Text)
            Me._lbl_ExportImport_Customer_Export_Info = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Ansprechpartner - Überschrift' ein.
    ''' </summary>
    <Category("ExportImport"),
     Description("Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Ansprechpartner - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportImport_Customer_ContactPerson_Export_Headline() As Text
        Get
            ' Customer export and contact-person export each have their own headline and info
            ' pair. The contact-person captions do not fall back on the customer ones.
            Return Me._lbl_ExportImport_Customer_ContactPerson_Export_Headline
        End Get
        Set(value As Text)
            Me._lbl_ExportImport_Customer_ContactPerson_Export_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Ansprechpartner - Info' ein.
    ''' </summary>
    <Category("ExportImport"),
     Description("Hier geben Sie die Beschriftung des Labels für 'System - Export-Import - Export - Kunden - Ansprechpartner - Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ExportImport_Customer_ContactPerson_Export_Info() As Text
        Get
            Return Me._lbl_ExportImport_Customer_ContactPerson_Export_Info
        End Get
        Set(value As Text)
            Me._lbl_ExportImport_Customer_ContactPerson_Export_Info = value
        End Set
    End Property
#End Region

#Region "RunningChanges_ArticleInternetInfoTextTransfer"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfoTextTransfer"),
     Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.")>
    Public Overridable Property LabelHeadline_RunningChanges_ArticleInternetInfoTextTransfer_1Normal() As String
        Get
            ' This property has no DesignerSerializationVisibility attribute, so it uses the
            ' default setting. The designer writes it by passing the whole string to the
            ' setter rather than filling a nested object.
            Return Me.LabelHeadline_RunningChanges_ArticleInternetInfoTextTransfer_1Normal_Private
        End Get
        Set(value As String)
            ' The backing field ends in _Private instead of starting with an underscore like
            ' the fields above. A rename has to follow that spelling, or the getter and setter
            ' stop matching.
            Me.LabelHeadline_RunningChanges_ArticleInternetInfoTextTransfer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfoTextTransfer"),
     Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.")>
    Public Overridable Property LabelHeadline_RunningChanges_ArticleInternetInfoTextTransfer_3ToolTipNormal() As String
        Get
            ' The tooltip wording has its own field, separate from the headline caption above.
            ' Changing the visible headline never changes its tooltip, and each needs its own
            ' wording in every language.
            Return Me.LabelHeadline_RunningChanges_ArticleInternetInfoTextTransfer_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_RunningChanges_ArticleInternetInfoTextTransfer_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfoTextTransfer"),
     Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.")>
    Public Overridable Property Label_RunningChanges_ArticleInternetInfoTextTransfer_Info_1Normal() As String
        Get
            Return Me.Label_RunningChanges_ArticleInternetInfoTextTransfer_Info_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_RunningChanges_ArticleInternetInfoTextTransfer_Info_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfoTextTransfer"),
     Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internet-Texttransfer' an.")>
    Public Overridable Property Label_RunningChanges_ArticleInternetInfoTextTransfer_Info_3ToolTipNormal() As String
        Get
            ' The info label and its tooltip are likewise two fields. Either can be left as it
            ' is while the other is reworded.
            Return Me.Label_RunningChanges_ArticleInternetInfoTextTransfer_Info_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_RunningChanges_ArticleInternetInfoTextTransfer_Info_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region
#Region "RunningChanges_BankConnectionCheck"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Bankverbindung geprüft ja/nein - Überschrift' ein.
    ''' </summary>
    <Category("RunningChanges_BankConnectionCheck"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Bankverbindung geprüft ja/nein - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_BankConnectionCheck_Headline() As Text
        Get
            ' The bank-check headline is stored on its own, apart from the two info captions
            ' below it, so the heading can be reworded without touching either info text.
            Return Me._lbl_RunningChanges_BankConnectionCheck_Headline
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_BankConnectionCheck_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Bankverbindung geprüft ja/nein - Info ohne Auswahl' ein.
    ''' </summary>
    <Category("RunningChanges_BankConnectionCheck"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Bankverbindung geprüft ja/nein - Info ohne Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_BankConnectionCheck_InfoNone() As Text
        Get
            ' InfoNone and Info are separate captions with separate fields, one for each case
            ' the descriptions name. Code that picks between them reads two different
            ' properties, so each language needs wording for both.
            Return Me._lbl_RunningChanges_BankConnectionCheck_InfoNone
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_BankConnectionCheck_InfoNone = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Bankverbindung geprüft ja/nein nach Voreinstellung - Info' ein.
    ''' </summary>
    <Category("RunningChanges_BankConnectionCheck"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Bankverbindung geprüft ja/nein nach Voreinstellung - Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_BankConnectionCheck_Info() As Text
        Get
            Return Me._lbl_RunningChanges_BankConnectionCheck_Info
        End Get
        Set(value As Text)
            Me._lbl_RunningChanges_BankConnectionCheck_Info = value
        End Set
    End Property
#End Region

End Class
