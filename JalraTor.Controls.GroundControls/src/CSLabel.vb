Imports JalraTor.Language
Imports JalraTor.Style

''' <summary>
''' Label whose colours, font and border come from the shared CSGroundControlStyles sheet, chosen by
''' LabelArt plus two active flags. Its text and tooltip can be filled from a Language.Text object
''' or from SetLanguage.
''' </summary>
Public Class CSLabel
    Inherits System.Windows.Forms.Label

    ''' <summary>
    ''' One tooltip per label. It is declared WithEvents so the Popup handler can veto display, and
    ''' it is disposed in Dispose before the base control.
    ''' </summary>
    Private WithEvents MeToolTip As New ToolTip

    ''' <summary>
    ''' Last caption passed to SetLanguage. The Language property writes Text directly and leaves
    ''' this field unchanged.
    ''' </summary>
    Private _Text As String
    ''' <summary>
    ''' Last tooltip text passed to SetLanguage. The Click handler reapplies it, so a click swaps in
    ''' this value even if the Language property set a different tooltip later.
    ''' </summary>
    Private _TooltipTextText As String


#Region " - Designer Properties - "

#Region " LabelArt "

    'LabelArt
    Enum LabelArt_Enum
        ''' <summary>
        ''' None has no Case in SetCsStyle, so a label left at None keeps whatever colours and font
        ''' it already has.
        ''' </summary>
        [None] = 0
        Caption = 1
        Headline = 2
        Id = 3
        Layer = 4
        LoginCaption = 5
        ErrorHeadline = 6
        ErrorCaption = 7
        ErrorMsg = 8
        Click = 9
        MessageBoxHeadline = 10
        MessageBoxMsg = 11
        Seperator = 12
        ImportantCaption = 13
        Headline_Highlighted = 14
        FilterHeadliner = 15
        ErrorInfo = 16
    End Enum
    ''' <summary>
    ''' The default is None, so the SetCsStyle call in the constructor applies no label style until
    ''' LabelArt is set.
    ''' </summary>
    Private _LabelArt As LabelArt_Enum = LabelArt_Enum.None

    <System.ComponentModel.Category("JalraTor")> _
    Public Property LabelArt() As LabelArt_Enum
        Get
            Return _LabelArt
        End Get
        Set(ByVal Value As LabelArt_Enum)
            ' The label restyles only when the value changes. Assigning the same art again does
            ' not pick up an edited style sheet; call SetCsStyle directly for that.
            If Value <> _LabelArt Then
                _LabelArt = Value
                SetCsStyle()
            End If
        End Set
    End Property
#End Region

    Private _Language As Language.Text = Nothing
    <System.ComponentModel.Category("JalraTor")> _
    Public Property Language() As Language.Text
        Get
            Return _Language
        End Get
        Set(ByVal Value As Language.Text)
            ' Assigning Nothing only clears the field. The current Text and tooltip stay as they
            ' were.
            _Language = Value
            If Not _Language Is Nothing Then
                ' A "#return#" marker becomes a line break, so "Name#return#First" shows on two
                ' lines. SetLanguage does no such replacement.
                Text = _Language.Text.Replace("#return#", ControlChars.NewLine)
                If Not MeToolTip Is Nothing Then MeToolTip.SetToolTip(Me, _Language.TooltipText)
            End If
        End Set
    End Property

#End Region


#Region " - JalraTor GroundControl - "

    Public Sub New()
        '###################################################
        '         erstellt eine neue instanz des Labels
        '###################################################

        MyBase.New()

        ' At this point LabelArt is None and no handle exists, so neither the label branch nor the
        ' tooltip branch of SetCsStyle does anything. The HandleCreated handler runs it again
        ' later.
        Me.SetCsStyle()

    End Sub
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This goes through the property setter, which with Nothing only drops the reference and
        ' leaves Text alone.
        Language = Nothing
        If Not MeToolTip Is Nothing Then MeToolTip.Dispose()
        _Text = Nothing
        _TooltipTextText = Nothing
        MyBase.Dispose(disposing)
    End Sub

    Private _HeadlineActive As Boolean = False
    <System.ComponentModel.Category("JalraTor")> _
    Public Property HeadlineActiv() As Boolean
        Get
            Return _HeadlineActive
        End Get
        Set(ByVal Value As Boolean)
            ' Unlike LabelArt, this setter restyles on every assignment, even when the value is
            ' unchanged.
            _HeadlineActive = Value
            ' The flag only changes the result for the Headline, Headline_Highlighted and Id arts.
            SetCsStyle()
        End Set
    End Property

    Private _CaptionActive As Boolean = False
    <System.ComponentModel.Category("JalraTor")> _
    Public Property CaptionActiv() As Boolean
        Get
            Return _CaptionActive
        End Get
        Set(ByVal Value As Boolean)
            ' Only the Caption art reads this flag.
            _CaptionActive = Value
            SetCsStyle()
        End Set
    End Property
    ''' <summary>
    ''' Reads CSGroundControlStyles each time it is called, so calling it again applies the current
    ''' sheet. It is also called from the LabelArt, HeadlineActiv and CaptionActiv setters and when
    ''' the handle is created.
    ''' </summary>
    Public Sub SetCsStyle()
        Select Case Me.LabelArt
            ' Only the Caption, ImportantCaption, Headline, Headline_Highlighted and Id branches
            ' set BorderStyle. The other arts keep the border they had before, which may be left
            ' over from an earlier art.
            Case LabelArt_Enum.Caption
                If Me.CaptionActiv Then
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_CaptionActive.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_CaptionActive.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_CaptionActive.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_CaptionActive.BorderStyle
                Else
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_CaptionNormal.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_CaptionNormal.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_CaptionNormal.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_CaptionNormal.BorderStyle
                End If
            Case LabelArt_Enum.ImportantCaption
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_CaptionImportant.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_CaptionImportant.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_CaptionImportant.Font
                Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_CaptionImportant.BorderStyle
            Case LabelArt_Enum.Headline
                If _HeadlineActive Then
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.BorderStyle
                Else
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Headline.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Headline.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_Headline.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_Headline.BorderStyle
                End If
            Case LabelArt_Enum.Headline_Highlighted
                If _HeadlineActive Then
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlightedActive.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlightedActive.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlightedActive.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlightedActive.BorderStyle
                Else
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlighted.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlighted.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlighted.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_HeadlineHighlighted.BorderStyle
                End If
            Case LabelArt_Enum.Id
                ' Id reuses the Headline styles and follows the same active flag.
                If _HeadlineActive Then
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_HeadlineActive.BorderStyle
                Else
                    Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Headline.BackColor
                    Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Headline.ForeColor
                    Me.Font = CSGroundControlStyles.LabelStyle.Label_Headline.Font
                    Me.BorderStyle = CSGroundControlStyles.LabelStyle.Label_Headline.BorderStyle
                End If
            ' From here on the branches set colours and font but not BorderStyle.
            Case LabelArt_Enum.Layer
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Layer.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Layer.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_Layer.Font
            Case LabelArt_Enum.LoginCaption
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Login_Normal.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Login_Normal.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_Login_Normal.Font
            Case LabelArt_Enum.ErrorHeadline
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Error_Headline.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Error_Headline.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_Error_Headline.Font
            Case LabelArt_Enum.ErrorCaption
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Error_Normal.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Error_Normal.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_Error_Normal.Font
            Case LabelArt_Enum.ErrorInfo
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Error_Info.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Error_Info.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_Error_Info.Font
            Case LabelArt_Enum.ErrorMsg
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Error_Message.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Error_Message.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_Error_Message.Font
            Case LabelArt_Enum.Click
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_Click.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Click.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_Click.Font
            Case LabelArt_Enum.MessageBoxHeadline
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_MessageBox_Headline.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_MessageBox_Headline.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_MessageBox_Headline.Font
            Case LabelArt_Enum.MessageBoxMsg
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_MessageBox_Normal.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_MessageBox_Normal.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_MessageBox_Normal.Font
            ' Fore and back colour are the same here, and Font is not touched.
            Case LabelArt_Enum.Seperator
                Me.BackColor = CSGroundControlStyles.LabelStyle.SeperatorColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.SeperatorColor
                ' The text is cleared on every restyle, so text assigned later returns only until
                ' the next SetCsStyle call.
                Text = ""
            Case LabelArt_Enum.FilterHeadliner
                Me.BackColor = CSGroundControlStyles.LabelStyle.Label_FilterSelection_Normal.BackColor
                Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_FilterSelection_Normal.ForeColor
                Me.Font = CSGroundControlStyles.LabelStyle.Label_FilterSelection_Normal.Font
        End Select

        ' Tooltip colours are applied only once a window handle exists and the control is not
        ' being torn down. Called from the constructor, this block is skipped; HandleCreated makes
        ' up for it.
        If Not Me.IsDisposed AndAlso Not Me.Disposing AndAlso Me.IsHandleCreated AndAlso Not MeToolTip Is Nothing Then
            MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
            MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
            MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
        End If
    End Sub
    ''' <summary>
    ''' Stores both strings so the Click handler can reapply the tooltip, then shows the caption as
    ''' given, without "#return#" replacement.
    ''' </summary>
    Public Sub SetLanguage(ByVal strTranslationNormal As String, ByVal strTranslationToolTipNormal As String)
        _Text = strTranslationNormal
        _TooltipTextText = strTranslationToolTipNormal
        Text = _Text

        ' The null checks guard against use after Dispose, where the tooltip has already been
        ' disposed but the field still holds it.
        If Not MeToolTip Is Nothing Then MeToolTip.SetToolTip(Me, _TooltipTextText)
    End Sub
    ''' <summary>
    ''' A click resets the tooltip from the text stored by SetLanguage and hides any open tip, so
    ''' the tip does not stay over the label after clicking.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click
        If Not MeToolTip Is Nothing Then
            MeToolTip.SetToolTip(Me, _TooltipTextText)
            MeToolTip.Hide(Me)
        End If
    End Sub
    Private Sub Me_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        ' A hover effect applies only to the Click art. Other arts keep their styled colour on
        ' hover.
        If LabelArt = LabelArt_Enum.Click Then
            Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Click_MouseOverForeColor
        End If
    End Sub
    Private Sub Me_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        If LabelArt = LabelArt_Enum.Click Then
            ' Restores the Click style's normal colour, not the colour the label had before the
            ' hover.
            Me.ForeColor = CSGroundControlStyles.LabelStyle.Label_Click.ForeColor
        End If
    End Sub
    Private Sub MeToolTip_Popup(sender As Object, e As System.Windows.Forms.PopupEventArgs) Handles MeToolTip.Popup
        ' The global ToolTipShow option is checked at each popup, so switching it takes effect at
        ' once without restyling the label.
        e.Cancel = (StyleSheetOptions.CSStyle.ToolTipShow = False)
    End Sub
    Private Sub CSLabel_HandleCreated(sender As Object, e As System.EventArgs) Handles Me.HandleCreated
        ' Runs again whenever the handle is created or recreated. This is the first point at which
        ' the tooltip styling branch can run.
        SetCsStyle()
    End Sub
#End Region

End Class
