' Holds the captions the user interface shows for the cash point search fields, the chart context
' menu and the comment screens, as overridable properties of a partial language class. Each
' property carries Category and Description attributes, so a PropertyGrid groups it under that
' category and shows the German help text when it is selected. Most also carry
' DesignerSerializationVisibility.Content, so the designer serializes the members of the value
' rather than the property as one value. The String auto-properties start as Nothing until
' assigned. The six comment headline properties instead read and write _Private backing fields.
' None of these properties has an Implements clause, so none of them maps to a member of
' iLanguage_KanBan by itself.
Imports System.ComponentModel

Partial Public Class LanguageOptions : Implements iLanguage_KanBan

#Region "CashPoint"

    ''' <summary>
    ''' Headline caption above the customer info field search in the cash point area; typed as Text,
    ''' so the designer edits and serializes its inner members.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kunden-Infofeld - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Cashpoint_CustomerInfoField_Search_Headline As Text

    ''' <summary>
    ''' The Category here is "Process", not "Cashpoint", so a PropertyGrid lists this column caption
    ''' under the Process group, away from the label it pairs with.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kunden-Infofeld' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Cashpoint_CustomerInfoField() As String

    ''' <summary>
    ''' Agent counterpart of the customer info headline above; each of the three info fields
    ''' (customer, agent, user) has one Text headline and one String column caption.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Infofeld - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Cashpoint_AgentInfoField_Search_Headline As Text

    ''' <summary>
    ''' Listed under "Process" like the other column captions, and a plain String, so it holds only
    ''' one caption value, unlike the Text-typed headlines.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Vertreter-Infofeld' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Cashpoint_AgentInfoField() As String

    ''' <summary>
    ''' Headline for the user info field search; it follows the same Text pattern as the customer
    ''' and agent headlines, so a new info field would need the same attribute set.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Benutzer-Infofeld - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Cashpoint_UserInfoField_Search_Headline As Text

    ''' <summary>
    ''' Last of the three String column captions; all three are grouped under "Process" in the grid.
    ''' </summary>
    <Category("Process")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Benutzer-Infofeld' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Cashpoint_UserInfoField() As String

#End Region

#Region "Chart"

    ''' <summary>
    ''' Chart context menu captions begin here; every one of them is a Text grouped under
    ''' "Charting", so they appear together in a PropertyGrid.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Drucken' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_Print As Text

    ''' <summary>
    ''' Caption for the menu entry that draws the point values into the chart.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Werte einzeichnen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_PointValues As Text

    ''' <summary>
    ''' Caption for the menu entry that switches the chart to a 3D display.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'In 3D anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ShowIn3D As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Legende anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ShowLegend As Text

    ''' <summary>
    ''' The name is spelled "Strech" and the Description refers to "Volle Größe" (full size); code
    ''' and serialized data refer to this member by that spelling, so renaming it changes what they
    ''' bind to.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Volle Größe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_Strech As Text

    ''' <summary>
    ''' Parent caption of the chart type submenu; the six captions that follow, from Column to Step,
    ''' name its entries.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Chart-Typ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Balken' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType_Column As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Linien' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType_Line As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Kuchen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType_Pie As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Punkte' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType_Point As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Kurven' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType_Spline As Text

    ''' <summary>
    ''' Column, Line, Pie, Point, Spline, StackColumn and Step each get a separate caption, so a
    ''' translation must fill every one of them for the submenu to be complete.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Säulen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType_StackColumn As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Stufen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartType_Step As Text

    ''' <summary>
    ''' Parent caption of the month view submenu, with the entries "Einzeln" (single) and
    ''' "Gruppieren" (group) that follow.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Monate' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_MonthView As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Einzeln' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_MonthView_Normal As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Gruppieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_MonthView_Group As Text

    ''' <summary>
    ''' Parent caption of the year view submenu, with the entries "Fortlaufend" (continuous) and
    ''' "Überlagert" (overlaid) that follow.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Jahre' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_YearView As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Fortlaufend' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_YearView_Normal As Text

    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Überlagert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_YearView_Overlay As Text

    ''' <summary>
    ''' Parent caption for the time range menu entry.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Zeitraum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartRange As Text

    ''' <summary>
    ''' Its Description text is "Jahre", the same as cmnu_Charting_YearView, so the grid shows
    ''' identical help for both; tell them apart by name.
    ''' </summary>
    <Category("Charting")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Jahre' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Charting_ChartRange_All As Text

#End Region

#Region "Comment"

    ''' <summary>
    ''' The only member typed TextType rather than Text or String; it holds the caption of the
    ''' comment button.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kommentar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Comment As TextType

    ''' <summary>
    ''' Unlike the auto-properties, this one stores into a named backing field, and it has no
    ''' DesignerSerializationVisibility attribute, so the designer uses default serialization for
    ''' it.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kommentar' an.")>
    Public Overridable Property LabelHeadline_Comment_1Normal As String
        Get
            ' Returns the backing field unchanged; it is Nothing until something assigns it,
            ' through this setter or directly.
            Return LabelHeadline_Comment_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given, with no check for Nothing or an empty string; writing the
            ' backing field directly has the same effect.
            LabelHeadline_Comment_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The "_3ToolTipNormal" member is the tooltip text for the same headline that "_1Normal"
    ''' captions; the two are set independently.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kommentar' an.")>
    Public Overridable Property LabelHeadline_Comment_3ToolTipNormal As String
        Get
            Return LabelHeadline_Comment_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_Comment_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the list of comments already created; it pairs with the tooltip property below.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kommentare' an.")>
    Public Overridable Property LabelHeadline_CommentRegister_1Normal As String
        Get
            Return LabelHeadline_CommentRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_CommentRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the created-comments headline, backed by its own _Private field.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kommentare' an.")>
    Public Overridable Property LabelHeadline_CommentRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_CommentRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_CommentRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the comment search area; it follows the same get and set pattern over a
    ''' _Private field.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommentaren' an.")>
    Public Overridable Property LabelHeadline_CommentSearch_1Normal As String
        Get
            Return LabelHeadline_CommentSearch_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_CommentSearch_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the comment search headline and the last of the six field-backed properties.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommentaren' an.")>
    Public Overridable Property LabelHeadline_CommentSearch_3ToolTipNormal As String
        Get
            Return LabelHeadline_CommentSearch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_CommentSearch_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Text-typed comment labels begin here; each Description names the screen element the label
    ''' captions.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headlines share one Description text, so the grid gives
    ''' identical help for all three.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Headline_Register As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Headline_Search As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Headline_Selection As Text

    ''' <summary>
    ''' Label captions for the comment fields follow: Matchcode, Description1 to Description5 and
    ''' LongText each have a matching txt_ property further down.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Matchcode As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Description1 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Description2 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Description3 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Description4 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_Description5 As Text

    ''' <summary>
    ''' Its Description repeats the one for Description5, so in the grid it can be told apart only
    ''' by its name.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Comment_LongText As Text

    ''' <summary>
    ''' The txt_ properties caption the text boxes and mirror the lbl_ set above one for one, so a
    ''' field added to the comment screen needs one of each.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Comment_Matchcode As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Comment_Description1 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Comment_Description2 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Comment_Description3 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Comment_Description4 As Text

    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Comment_Description5 As Text

    ''' <summary>
    ''' Shares the Description of txt_Comment_Description5, just as lbl_Comment_LongText shares the
    ''' one for lbl_Comment_Description5.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Comment_LongText As Text

    ''' <summary>
    ''' Caption for the comment list view; it is the last member of the Comment category.
    ''' </summary>
    <Category("Comment")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Kommentar - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Comment As Text

#End Region

End Class
