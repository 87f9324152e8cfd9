Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Kontroll-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_ControlType As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Wertebereich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Range As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Bereich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_RangeFromTo As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Bereich von' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_RangeFrom As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Bereich bis' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_RangeTo As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Ereignis-Art der Besuche' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_EventType As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Senden der Info nicht erledigter Besuche' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_Sending As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - E-Mail Empfänger' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_MailAddressRecipient As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Sende-Status Anzeige Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_SendingStatusActive As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Sende-Status Anzeige Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_SendingStatusNotActive As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Sarei - Senden der Info' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_Sending_Sarei As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Sarei - E-Mail Empfänger' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_MailAddressRecipient_Sarei As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Sarei - Sende-Status Anzeige Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_SendingStatusActive_Sarei As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Workflow - Programm - Sarei - Sende-Status Anzeige Aktiv' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_WorkflowProgram_SendingStatusNotActive_Sarei As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Dropdown-Eintrag - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DropdownEntry_Headline As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Dropdown-Eintrag - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Dependency_Headline As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Abhängigkeiten - Vergleichs-Control' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DependencyControl As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Abhängigkeiten - Vergleich' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_Dependency As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Labels für 'MORE - Abhängigkeiten - Vergleichsargument' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_talraTec_More_DependencyArgument As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Verband' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_Association As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Ereignis-Art (Termin-Art)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_EventType As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Versand-Art (Service-Art)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_Dispatch As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Verband' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_Text As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Checkbox-Beschriftung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_CheckBoxDescription As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Wertebereich von' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_RangeFrom As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Checkbox-Beschriftung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_RangeTo As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Dropdown-Einträge' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_DropdownEntry As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Zuordnung der Sortimente - Sortiment' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_DistributorAssortment_Assortment As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Mailversand aktiv ab' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_MailActiveFrom As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Mailversand aktiv bis# ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_MailActiveTo As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'MORE - Mailversand an Mailadresse' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_talraTec_More_MailAddress As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Kontroll-Art - Text' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_ControlType_Text As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Kontroll-Art - Slider' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_ControlType_Slider As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Kontroll-Art - Ja/Nein' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_ControlType_Boolean As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Kontroll-Art - Foto' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_ControlType_Picture As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Kontroll-Art - Dropdown' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_ControlType_Dropdown As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Kontroll-Art - Unterschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_ControlType_Signature As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Wertebereich - Slider - Buchstaben' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_Range_Alphanumeric As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Wertebereich - Slider -  Zahlen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_Range_Numeric As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Flächenerfassung - Turnus - Monat' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_DistributorArea_Cycle_Month As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Flächenerfassung - Turnus - Monat' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_DistributorArea_Cycle_Quarter As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Flächenerfassung - Halb-Jahr - Monat' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_DistributorArea_Cycle_HalfYear As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("Workflow_Program"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'MORE - Flächenerfassung - Turnus - Monat' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_talraTec_More_DistributorArea_Cycle_Year As Text

    ''' <summary>
    ''' More
    ''' </summary>
    <Category("talraTec_More"),
    Description("Hier geben Sie die Nachricht für 'MORE - Löschen' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_talraTec_More_Delete As String

End Class
