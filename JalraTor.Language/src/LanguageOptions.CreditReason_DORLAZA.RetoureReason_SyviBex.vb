Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_SubMainStatus"

    ''' <summary> Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Status' ein. </summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Textfeldes des Haupt, Unter Status, Modul wieder.</returns>
    <System.ComponentModel.Category("Main_SubMainStatus"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Status' ein.")> Public Overridable Property _
        txt_Main_SubMainStatus_Name As Text

    ''' <summary> Hier geben Sie die Nachricht für 'Haupt - Status - Löschen' ein.
    ''' 
    ''' Platzhalter #return# - für Umbruch
    ''' 
    ''' </summary>
    ''' <returns>Gibt die Eigenschaft "Nachricht" der Nachricht für 'Haupt - Status - Löschen' wieder.</returns>
    <System.ComponentModel.Category("Main_SubMainStatus"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für 'Haupt - Status - Löschen' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")> Public Overridable Property _
        msg_Main_SubMainStatus_Delete As String

    ''' <summary> Hier geben Sie die Nachricht für 'Haupt - Status - Bereits Gelöscht' ein.
    ''' 
    ''' Platzhalter #return# - für Umbruch
    ''' 
    ''' Platzhalter #Zeit# - für Löschdatum und Zeit,
    ''' 
    ''' Platzhalter #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    ''' <returns>Gibt die Eigenschaft "Nachricht" der Nachricht für 'Haupt - Status - Bereits Gelöscht' wieder.</returns>
    <System.ComponentModel.Category("Main_SubMainStatus"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für 'Haupt - Status - Bereits Gelöscht' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> Public Overridable Property _
        msg_Main_SubMainStatus_Killed As String

    ''' <summary> Hier geben Sie die Nachricht für 'Haupt - Status - Bereits Vorhanden' ein.
    ''' 
    ''' Platzhalter #return# - für Umbruch
    ''' 
    ''' </summary>
    ''' <returns>Gibt die Eigenschaft "Nachricht" der Nachricht für 'Haupt - Status - Bereits Vorhanden' wieder.</returns>
    <System.ComponentModel.Category("Main_SubMainStatus"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für 'Haupt - Status - Bereits Vorhanden' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")> Public Overridable Property _
        msg_Main_SubMainStatus_DoubleRecord As String

#End Region

#Region "Main_User_ResponsibleArticleType"

    ''' <summary> Hier geben Sie die Beschriftung für die Schaltfläche 'Mitarbeiter - Zuständig Artikel-Art' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Schaltfläche des Mitarbeiters Zuständig Artikel-Art, Tage, Moduls wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung für die Schaltfläche 'Mitarbeiter - Zuständig Artikel-Art' ein.")> Public Overridable Property _
        btn_Main_User_ResponsibleArticleType As TextType

    ''' <summary> Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Zuständig Artikel-Art - Überschrift' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Labels des Mitarbeiters Zuständig Artikel-Art, Überschrift, Tage, Moduls wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Zuständig Artikel-Art - Überschrift' ein.")> Public Overridable Property _
        lbl_Main_User_ResponsibleArticleType_Headline As Text

    ''' <summary> Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Zuständig Artikel-Art - Überschrift - Auflistung' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Labels des Mitarbeiters, Zuständig Artikel-Art, Überschrift, - Auflistung, Tage, Moduls wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Zuständig Artikel-Art - Überschrift - Auflistung' ein.")> Public Overridable Property _
        lbl_Main_User_ResponsibleArticleType_Register_Headline As Text

    ''' <summary> Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Zuständig Artikel-Art - Zuständig Artikel-Art' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Labels des Mitarbeiters, Zuständig Artikel-Art, Überschrift, Zuständig Artikel-Art, Tag, Moduls wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Zuständig Artikel-Art - Zuständig Artikel-Art' ein.")> Public Overridable Property _
        lbl_Main_User_ResponsibleArticleType_ArticleType As Text

    ''' <summary> Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Zuständig Artikel-Art - Zuständig Artikel-Art (Tage)' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Textfeldes des Mitarbeiters, Zuständig Artikel-Art, Überschrift, Zuständig Artikel-Art (Tage), Tag, Moduls wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Zuständig Artikel-Art - Zuständig Artikel-Art (Tage)' ein.")> Public Overridable Property _
        txt_Main_User_ResponsibleArticleType_ArticleType As Text

    ''' <summary> Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Zuständig Artikel-Art - Zuständig Artikel-Art' ein. </summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der List-View-Column des Mitarbeiters, Zuständig Artikel-Art, Überschrift, Zuständig Artikel-Art, Tage, Moduls wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Zuständig Artikel-Art - Zuständig Artikel-Art' ein.")> Public Overridable Property _
        lsv_clm_Main_User_ResponsibleArticleType_Holidays As String

    ''' <summary> Hier geben Sie die Nachricht für 'Mitarbeiter - Zuständig Artikel-Art - Löschen' ein.
    ''' 
    ''' Platzhalter #return# - für Umbruch
    ''' 
    ''' </summary>
    ''' <returns>Gibt die Eigenschaft "Nachricht" der Nachricht für 'Mitarbeiter - Zuständig Artikel-Art - Löschen' wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für 'Mitarbeiter - Zuständig Artikel-Art - Löschen' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")> Public Overridable Property _
        msg_Main_User_ResponsibleArticleType_Delete As String

    ''' <summary> Hier geben Sie die Nachricht für 'Mitarbeiter - Artikel-Art - existiert bereits' ein.
    ''' 
    ''' Platzhalter #return# - für Umbruch
    ''' 
    ''' </summary>
    ''' <returns>Gibt die Eigenschaft "Nachricht" der Nachricht für 'Mitarbeiter - Zuständig Artikel-Art - existiert bereits' wieder.</returns>
    <System.ComponentModel.Category("Main_User_ResponsibleArticleType"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für 'Mitarbeiter - Artikel-Art - existiert bereits' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")> Public Overridable Property _
        msg_Main_User_ResponsibleArticleType_Exist As String

#End Region

#Region "RetoureReason_SyviBex"

    ''' <summary> Hier geben Sie die Beschriftung des Labels für 'Retoure-Grund - Überschrift der Auflistung' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Labels der Retoure-Grund, Kleingewerbe, Überschrift der Auflistung, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Retoure-Grund - Überschrift der Auflistung' ein.")> Public Overridable Property _
        lbl_RetoureReason_SyviBex_Headline_Search As Text

    ''' <summary> Hier geben Sie die Beschriftung des Labels für 'Retoure-Grund - Überschrift der Auflistung' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Labels der Retoure-Grund, Kleingewerbe, Überschrift der Auflistung, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Retoure-Grund - Überschrift der Auflistung' ein.")> Public Overridable Property _
        lbl_RetoureReason_SyviBex_Headline_Selection As Text

    ''' <summary> Hier geben Sie die Beschriftung des Textfeldes für 'Retoure-Grund - Matchcode' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Textfeldes der Retoure-Grund, Kleingewerbe, Überschrift der Auflistung, Matchcode, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Retoure-Grund - Matchcode' ein.")> Public Overridable Property _
        txt_RetoureReason_SyviBex_Matchcode As Text

    ''' <summary> Hier geben Sie die Beschriftung des List-View-Columns für 'Retoure-Grund - Matchcode' ein. </summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des List-View-Columns der Retoure-Grund, Kleingewerbe, Überschrift der Auflistung, Matchcode, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Retoure-Grund - Matchcode' ein.")> Public Overridable Property _
        lsv_clm_RetoureReason_SyviBex_Matchcode As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Transportschaden' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Retoure-Grund, Kleingewerbe, Transportschaden, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Transportschaden' an.")> Public Overridable Property _
        def_RetoureReason_SyviBex_TransportDamage As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Technischer Defekt' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Retoure-Grund, Kleingewerbe, Technischer Defekt, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Technischer Defekt' an.")> Public Overridable Property _
        def_RetoureReason_SyviBex_TechnicalDefect As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Produktionsfehler' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Retoure-Grund, Kleingewerbe, Produktionsfehler, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Produktionsfehler' an.")> Public Overridable Property _
        def_RetoureReason_SyviBex_ProductionError As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Falschlieferung' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Retoure-Grund, Kleingewerbe, Falschlieferung, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Falschlieferung' an.")> Public Overridable Property _
        def_RetoureReason_SyviBex_WrongDelivery As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Händlingsfehler' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Retoure-Grund, Kleingewerbe, Händlingsfehler, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Händlingsfehler' an.")> Public Overridable Property _
        def_RetoureReason_SyviBex_HandlingError As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Retoure aus Kulanz' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Retoure-Grund, Kleingewerbe, Retoure aus Kulanz, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Retoure aus Kulanz' an.")> Public Overridable Property _
        def_RetoureReason_SyviBex_GoodwillReturn As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Abweichung der genehmigten Ware' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Retoure-Grund, Kleingewerbe, Abweichung der genehmigten Ware, Moduls wieder.</returns>
    <System.ComponentModel.Category("RetoureReason_SyviBex"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Retoure-Grund - Abweichung der genehmigten Ware' an.")> Public Overridable Property _
        def_RetoureReason_SyviBex_DeviationOfTheApprovedGoods As String

#End Region

#Region "CreditReason_DORLAZA"

    ''' <summary> Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift der Auflistung' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Labels der Gutschrift-Grund, Auftragsverwaltung, Überschrift der Auflistung, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift der Auflistung' ein.")> Public Overridable Property _
        lbl_CreditReason_DORLAZA_Headline_Search As Text

    ''' <summary> Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift der Auflistung' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Labels der Gutschrift-Grund, Auftragsverwaltung, Überschrift der Auflistung, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift der Auflistung' ein.")> Public Overridable Property _
        lbl_CreditReason_DORLAZA_Headline_Selection As Text

    ''' <summary> Hier geben Sie die Beschriftung des Textfeldes für 'Gutschrift-Grund - Matchcode' ein.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des Textfeldes der Gutschrift-Grund, Auftragsverwaltung, Überschrift der Auflistung, Matchcode, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Gutschrift-Grund - Matchcode' ein.")> Public Overridable Property _
        txt_CreditReason_DORLAZA_Matchcode As Text

    ''' <summary> Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschrift-Grund - Matchcode' ein. </summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" des List-View-Columns der Gutschrift-Grund, Auftragsverwaltung, Überschrift der Auflistung, Matchcode, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschrift-Grund - Matchcode' ein.")> Public Overridable Property _
        lsv_clm_CreditReason_DORLAZA_Matchcode As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Standortwegfall' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Standortwegfall, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Standortwegfall' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_LocationElimination As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Standortausfall/Umbau' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Standortausfall/Umbau, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Standortausfall/Umbau' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_SiteSelection As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Leistungsproblem' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Leistungsproblem, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Leistungsproblem' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_PerformanceIssue As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Änderung RG-Stellung' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Änderung RG-Stellung, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Änderung RG-Stellung' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_ChangeOfInvoice As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Standortproblem' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Standortproblem, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Standortproblem' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_LocationProblem As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Fehlerhafte Rechnung' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Fehlerhafte Rechnung, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Fehlerhafte Rechnung' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_InvalidBill As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Wunschumbuchung' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Wunschumbuchung, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Wunschumbuchung' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_WishReclassification As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Endabrechnung' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Endabrechnung, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Endabrechnung' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_FinalSettlement As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Kulanzgutschrift' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Kulanzgutschrift, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Kulanzgutschrift' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_KulanzCredit As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Sonderkündigungsrecht lt. Vertrag' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Sonderkündigungsrecht lt. Vertrag, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Sonderkündigungsrecht lt. Vertrag' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_SpecialRight As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Leistungsausfall wegen der Corona Krise' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Leistungsausfall wegen der Corona Krise, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Leistungsausfall wegen der Corona Krise' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_VirusCorona As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Insolvenz/Nichtzahler' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Insolvenz/Nichtzahler, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Insolvenz/Nichtzahler' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_Insolvency As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Änderung des Umsatzsteuersatzes' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Änderung des Umsatzsteuersatzes, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Änderung des Umsatzsteuersatzes' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_SalesTaxChanged As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - UpSelling' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, UpSelling, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - UpSelling' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_UpSelling As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Ersatzbeleg' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Ersatzbeleg, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Ersatzbeleg' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_ReplacementReceipt As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Spezialmittlervergütung (SMV)' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Spezialmittlervergütung (SMV), Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Spezialmittlervergütung (SMV)' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_SpecialAgentRemuneration As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Agenturrabatt/-vergütung (AE)' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Agenturrabatt/-vergütung (AE), Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Agenturrabatt/-vergütung (AE)' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_AgencyDiscount As String

    ''' <summary> Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Gewerbeabmeldung' an.</summary>
    ''' <returns>Gibt die Eigenschaft "Beschriftung" der Gutschrift-Grund, Auftragsverwaltung, Gewerbeabmeldung, Moduls wieder.</returns>
    <System.ComponentModel.Category("CreditReason_DORLAZA"),
    System.ComponentModel.DesignerSerializationVisibility(System.
        ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung eines Description-Feldes für 'Gutschrift-Grund - Gewerbeabmeldung' an.")> Public Overridable Property _
        def_CreditReason_DORLAZA_BusinessDeregistration As String

#End Region

End Class
