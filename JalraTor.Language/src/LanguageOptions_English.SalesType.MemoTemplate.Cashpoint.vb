Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "SalesTax"

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Überschrift' für 'MwSt.-Satz' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift der Auflistung' ein."), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesTax_Headline_Selection As Text
        Get
            ' Because this property is marked DesignerSerializationVisibility.Content, designer
            ' serialization writes out the members of the object this getter returns instead of an
            ' assignment. The getter therefore has to hand back the stored instance and not a
            ' fresh one.
            Return _lbl_SalesTax_Headline_Selection
        End Get
        Set(value As Text)
            ' No validation happens here. Nothing, or a Text with empty content, is stored as
            ' given and reaches every label that reads this property.
            _lbl_SalesTax_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Matchcode' für 'MwSt.-Satz' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Matchcode' ein."), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesTax_Matchcode As Text
        Get
            Return _lbl_SalesTax_Matchcode
        End Get
        Set(value As Text)
            _lbl_SalesTax_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Textfeldes 'Matchcode' für 'MwSt.-Satz' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'MwSt.-Satz - Matchcode' ein."), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_SalesTax_Matchcode As Text
        Get
            Return _txt_SalesTax_Matchcode
        End Get
        Set(value As Text)
            _txt_SalesTax_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des List-View 'MwSt.-Satz' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'MwSt.-Satz - Auflistung' ein."), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_SalesTax As Text
        Get
            Return _lsv_SalesTax
        End Get
        Set(value As Text)
            _lsv_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'MwSt.-Satz - Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'MwSt.-Satz - Matchcode' ein."), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_SalesTax_Matchcode As String
        Get
            ' List-view column headers are plain String, unlike the Text-typed labels and text
            ' boxes above, so only a caption can be stored for them.
            Return _lsv_clm_SalesTax_Matchcode
        End Get
        Set(value As String)
            ' The caption is stored verbatim, with no trimming and no check for an empty header.
            _lsv_clm_SalesTax_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für das Löschen ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'MwSt.-Satz - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_SalesTax_Delete As String
        Get
            ' The message keeps the #return# token literally and nothing here expands it. A
            ' translation must keep the token wherever the line break belongs.
            Return _msg_SalesTax_Delete
        End Get
        Set(value As String)
            ' Nothing checks that #return# survives editing. A message that loses it is stored as
            ' is and shows without the break.
            _msg_SalesTax_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für 'Bereits Gelöscht' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'MwSt.-Satz - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_SalesTax_Killed As String
        Get
            ' The description offers #return#, #Zeit# and #Benutzer#. The setter does not check
            ' that #Zeit# and #Benutzer# are still present, so a translation that drops one cannot
            ' show the deletion time or the user.
            Return _msg_SalesTax_Killed
        End Get
        Set(value As String)
            ' The text is stored unchanged, so a placeholder with a typo such as #zeit# stays
            ' literal text.
            _msg_SalesTax_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für 'Bereits Vorhanden' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'MwSt.-Satz - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
    System.ComponentModel.Category("SalesTax"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_SalesTax_DoubleRecord As String
        Get
            ' Only #return# is offered for the duplicate-record message. Other tokens in the text
            ' are stored and kept as literal text.
            Return _msg_SalesTax_DoubleRecord
        End Get
        Set(value As String)
            _msg_SalesTax_DoubleRecord = value
        End Set
    End Property

#End Region 'SalesTax

#Region "SalesType"

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung der Schaltfläche im 'Eingabe' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Verkaufs-Art' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_SalesType As TextType
        Get
            ' Buttons use TextType where labels use Text, so a button caption cannot be swapped
            ' for a label value of the other type.
            Return _btn_SalesType
        End Get
        Set(value As TextType)
            ' The TextType is stored as passed, with no validation and Nothing accepted.
            _btn_SalesType = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Überschrift' für 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesType_Headline As Text
        Get
            Return _lbl_SalesType_Headline
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels für die Registrierung für 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift der Auflistung' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesType_Headline_Register As Text
        Get
            Return _lbl_SalesType_Headline_Register
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung für das Label der Suche für 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift der Auflistung' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesType_Headline_Search As Text
        Get
            Return _lbl_SalesType_Headline_Search
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung für das Label der Auflistung für 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift der Auflistung' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesType_Headline_Selection As Text
        Get
            Return _lbl_SalesType_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Matchcode' für 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Matchcode' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesType_Matchcode As Text
        Get
            Return _lbl_SalesType_Matchcode
        End Get
        Set(value As Text)
            _lbl_SalesType_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Art der Verkaufsart' für 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Art' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_SalesType_Character As Text
        Get
            Return _lbl_SalesType_Character
        End Get
        Set(value As Text)
            _lbl_SalesType_Character = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Textfeldes 'Matchcode' für 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verkaufs-Art - Matchcode' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_SalesType_Matchcode As Text
        Get
            Return _txt_SalesType_Matchcode
        End Get
        Set(value As Text)
            _txt_SalesType_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des List-View 'Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Verkaufs-Art - Auflistung' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_SalesType As Text
        Get
            Return _lsv_SalesType
        End Get
        Set(value As Text)
            _lsv_SalesType = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Normalverkauf' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Verkaufs-Art - Art - Normalverkauf' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_SalesType_Character_Normal As Text
        Get
            Return _rad_SalesType_Character_Normal
        End Get
        Set(value As Text)
            _rad_SalesType_Character_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Muster' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Verkaufs-Art - Art - Muster' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_SalesType_Character_Model As Text
        Get
            Return _rad_SalesType_Character_Model
        End Get
        Set(value As Text)
            _rad_SalesType_Character_Model = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Verkaufs-Art - Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Verkaufs-Art - Matchcode' ein."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_SalesType_Matchcode As String
        Get
            ' Like the other list-view column headers, this is a plain String and not a Text.
            Return _lsv_clm_SalesType_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_SalesType_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für das Löschen ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Verkaufs-Art - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_SalesType_Delete As String
        Get
            Return _msg_SalesType_Delete
        End Get
        Set(value As String)
            _msg_SalesType_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für 'Bereits Gelöscht' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Verkaufs-Art - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_SalesType_Killed As String
        Get
            ' Same placeholders as the other "already deleted" messages: #return#, #Zeit# and
            ' #Benutzer#. Keep them consistent across SalesTax, SalesType and MemoTemplate.
            Return _msg_SalesType_Killed
        End Get
        Set(value As String)
            ' Stored verbatim, and no placeholder is checked.
            _msg_SalesType_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für 'Bereits Vorhanden' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Verkaufs-Art - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
    System.ComponentModel.Category("SalesType"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_SalesType_DoubleRecord As String
        Get
            ' Only #return# is offered here, as in the other duplicate-record messages.
            Return _msg_SalesType_DoubleRecord
        End Get
        Set(value As String)
            _msg_SalesType_DoubleRecord = value
        End Set
    End Property

#End Region 'SalesType

#Region "MemoTemplate"

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung der Schaltfläche im 'Eingabe' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Memo-Vorlagen' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_MemoTemplate As TextType
        Get
            ' Button caption as TextType, matching btn_SalesType.
            Return _btn_MemoTemplate
        End Get
        Set(value As TextType)
            _btn_MemoTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Überschrift' für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlagen - Überschrift' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MemoTemplate_Headline As Text
        Get
            Return _lbl_MemoTemplate_Headline
        End Get
        Set(value As Text)
            _lbl_MemoTemplate_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels für die Registrierung für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlagen - Überschrift der Auflistung' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MemoTemplate_Headline_Register As Text
        Get
            Return _lbl_MemoTemplate_Headline_Register
        End Get
        Set(value As Text)
            _lbl_MemoTemplate_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung für das Label der Suche für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Überschrift der Auflistung' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MemoTemplate_Headline_Search As Text
        Get
            Return _lbl_MemoTemplate_Headline_Search
        End Get
        Set(value As Text)
            _lbl_MemoTemplate_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung für das Label der Auflistung für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Überschrift der Auflistung' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MemoTemplate_Headline_Selection As Text
        Get
            Return _lbl_MemoTemplate_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_MemoTemplate_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Matchcode' für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Matchcode' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MemoTemplate_Matchcode As Text
        Get
            Return _lbl_MemoTemplate_Matchcode
        End Get
        Set(value As Text)
            _lbl_MemoTemplate_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Labels 'Text' für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Text' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_MemoTemplate_Text As Text
        Get
            Return _lbl_MemoTemplate_Text
        End Get
        Set(value As Text)
            _lbl_MemoTemplate_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Textfeldes 'Matchcode' für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Memo-Vorlage - Matchcode' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_MemoTemplate_Matchcode As Text
        Get
            Return _txt_MemoTemplate_Matchcode
        End Get
        Set(value As Text)
            _txt_MemoTemplate_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des Textfeldes 'Text' für 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Memo-Vorlage - Text' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_MemoTemplate_Text As Text
        Get
            Return _txt_MemoTemplate_Text
        End Get
        Set(value As Text)
            _txt_MemoTemplate_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Beschriftung des List-View 'Memo-Vorlagen' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Memo-Vorlage - Auflistung' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_MemoTemplate As Text
        Get
            Return _lsv_MemoTemplate
        End Get
        Set(value As Text)
            _lsv_MemoTemplate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Memo-Vorlagen - Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Memo-Vorlage - Matchcode' ein."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_MemoTemplate_Matchcode As String
        Get
            Return _lsv_clm_MemoTemplate_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_MemoTemplate_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Menü für 'Memo-Vorlage - Memo-Vorlage keine' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Memo-Vorlage - Memo-Vorlage keine' ein."), _
    System.ComponentModel.Category("Main_Document"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property mnu_MemoTemplate_TemplateNo As Text
        Get
            ' The Category attribute puts this entry under "Main_Document" in the property grid,
            ' even though it sits in the MemoTemplate region. Grid grouping follows the attribute
            ' only, never the region.
            Return _mnu_MemoTemplate_TemplateNo
        End Get
        Set(value As Text)
            ' Stored as given, with Nothing accepted.
            _mnu_MemoTemplate_TemplateNo = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Menü für 'Memo-Vorlage - Memo-Vorlage Auswahl' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Memo-Vorlage - Memo-Vorlage Auswahl' ein."), _
    System.ComponentModel.Category("Main_Document"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property mnu_MemoTemplate_TemplateYes As Text
        Get
            ' Also grouped under "Main_Document" by its Category attribute, next to
            ' mnu_MemoTemplate_TemplateNo.
            Return _mnu_MemoTemplate_TemplateYes
        End Get
        Set(value As Text)
            _mnu_MemoTemplate_TemplateYes = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für das Löschen ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Memo-Vorlage - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_MemoTemplate_Delete As String
        Get
            ' The delete message for memo templates offers only #return#.
            Return _msg_MemoTemplate_Delete
        End Get
        Set(value As String)
            _msg_MemoTemplate_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für 'Bereits Gelöscht' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Memo-Vorlage - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_MemoTemplate_Killed As String
        Get
            ' #Zeit# and #Benutzer# are offered as in the other "already deleted" messages, and
            ' none of them is checked on set.
            Return _msg_MemoTemplate_Killed
        End Get
        Set(value As String)
            _msg_MemoTemplate_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier tragen Sie die Nachricht für 'Bereits Vorhanden' ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Memo-Vorlage - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
    System.ComponentModel.Category("MemoTemplate"), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_MemoTemplate_DoubleRecord As String
        Get
            ' Duplicate-record message; only #return# is offered.
            Return _msg_MemoTemplate_DoubleRecord
        End Get
        Set(value As String)
            _msg_MemoTemplate_DoubleRecord = value
        End Set
    End Property

#End Region 'MemoTemplate

#Region "File"

    ''' <summary>
    ''' Bezeichnung der Sprache.
    ''' </summary>
    <System.ComponentModel.Description("Der Name der Sprache"), _
     System.ComponentModel.Category("File"), _
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property Language As String
        Get
            ' Holds the display name of this language file and is grouped under "File" in the
            ' grid. The value is stored as given, so an empty or Nothing name is not rejected
            ' here.
            Return _Language
        End Get
        Set(value As String)
            _Language = value
        End Set
    End Property

#End Region 'File

#Region "Cashpoint"

    ''' <summary>
    ''' Hier geben Sie den Programmnamen an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie den Programmnamen an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_ProgramName As String
        Get
            ' The Cashpoint properties carry no DesignerSerializationVisibility attribute, so the
            ' default Visible applies. For a String that means the value itself is serialized.
            Return _Cashpoint_ProgramName
        End Get
        Set(value As String)
            ' The program name is stored unchanged, with no length or content check.
            _Cashpoint_ProgramName = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Meldung für noch nicht umgesetzte Funktionen ein.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Meldung für noch nicht umgesetzte Funktionen ein."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_FunctionNotReady As String
        Get
            ' General message for features not yet implemented, stored as plain String with no
            ' placeholders listed in its description.
            Return _Cashpoint_FunctionNotReady
        End Get
        Set(value As String)
            _Cashpoint_FunctionNotReady = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'AgentSelection' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'AgentSelection' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_AgentSelection_Headline As String
        Get
            ' The Cashpoint texts are plain String and not Text, so each one carries only a
            ' caption.
            Return _Cashpoint_AgentSelection_Headline
        End Get
        Set(value As String)
            _Cashpoint_AgentSelection_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Buttons 'Kein Vertreter' für 'AgentSelection' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Kein Vertreter' für 'AgentSelection' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_AgentSelection_NoAgent As String
        Get
            ' Caption for the "no agent" choice in the agent selection. It is stored as given, and
            ' an empty value is not rejected.
            Return _Cashpoint_AgentSelection_NoAgent
        End Get
        Set(value As String)
            _Cashpoint_AgentSelection_NoAgent = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'AgentSelection' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'AgentSelection' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_AgentSelection_Cancel As String
        Get
            ' Caption of the cancel button in the agent selection.
            Return _Cashpoint_AgentSelection_Cancel
        End Get
        Set(value As String)
            _Cashpoint_AgentSelection_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'ArticleDetailInfo' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'ArticleDetailInfo' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_ArticleDetailInfo_Headline As String
        Get
            Return _Cashpoint_ArticleDetailInfo_Headline
        End Get
        Set(value As String)
            _Cashpoint_ArticleDetailInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Artikel-Nummer Label-Feldes für 'ArticleDetailInfo' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Artikel-Nummer Label-Feldes für 'ArticleDetailInfo' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_ArticleDetailInfo_CaptionArtNr As String
        Get
            ' Caption for the article number label in the article detail view.
            Return _Cashpoint_ArticleDetailInfo_CaptionArtNr
        End Get
        Set(value As String)
            _Cashpoint_ArticleDetailInfo_CaptionArtNr = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Matchcode Label-Feldes für 'ArticleDetailInfo' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Matchcode Label-Feldes für 'ArticleDetailInfo' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_ArticleDetailInfo_CaptionMatchcode As String
        Get
            Return _Cashpoint_ArticleDetailInfo_CaptionMatchcode
        End Get
        Set(value As String)
            _Cashpoint_ArticleDetailInfo_CaptionMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Bitte warten Label-Feldes für 'ArticleDetailInfo' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Bitte warten Label-Feldes für 'ArticleDetailInfo' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_ArticleDetailInfo_PleaseWait As String
        Get
            ' Shown as the "please wait" label in the article detail view, and stored as plain
            ' String.
            Return _Cashpoint_ArticleDetailInfo_PleaseWait
        End Get
        Set(value As String)
            _Cashpoint_ArticleDetailInfo_PleaseWait = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Keine Bilder vorhanden Label-Feldes für 'ArticleDetailInfo' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Keine Bilder vorhanden Label-Feldes für 'ArticleDetailInfo' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_ArticleDetailInfo_NoImages As String
        Get
            ' Caption for the case where an article has no images. It is stored as given, like the
            ' other Cashpoint captions.
            Return _Cashpoint_ArticleDetailInfo_NoImages
        End Get
        Set(value As String)
            _Cashpoint_ArticleDetailInfo_NoImages = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Buttons 'OK' für 'ArticleDetailInfo' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'ArticleDetailInfo' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_ArticleDetailInfo_OK As String
        Get
            Return _Cashpoint_ArticleDetailInfo_OK
        End Get
        Set(value As String)
            _Cashpoint_ArticleDetailInfo_OK = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Barcode' an.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Barcode' an."), _
     System.ComponentModel.Category("Cashpoint")> _
    Public Overrides Property Cashpoint_Barcode_Headline As String
        Get
            ' Headline of the barcode view, in the Cashpoint group like the entries above.
            Return _Cashpoint_Barcode_Headline
        End Get
        Set(value As String)
            _Cashpoint_Barcode_Headline = value
        End Set
    End Property

#End Region

End Class
