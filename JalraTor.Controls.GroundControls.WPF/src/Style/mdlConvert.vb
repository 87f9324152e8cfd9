Imports C_Style = JalraTor.Controls.GroundControls
Imports WPF_Style = JalraTor.Controls.GroundControls.WPF.Style

Namespace Style
''' <summary>
''' Modul stellt Funktionen zum konvertieren der Windows-Style zu WPF-Style bereit.
''' </summary>
''' <remarks></remarks>
Module mdlConvert


#Region "CSComboBox"
    ''' <summary>
    ''' Konvertiert Windows-ComboBoxStyle nach WPF-ComboBoxStyle.
    ''' </summary>
    ''' <param name="Style">zu konvertierender ComboBoxStyle</param>
    ''' <param name="retEx">Rückgabefeld Fehler</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertStyleToWpfStyle(ByVal Style As C_Style.CSComboBoxStyle, Optional ByRef [retEx] As System.Exception = Nothing) As WPF_Style.CSComboBoxStyle

        ' Stays Nothing unless the new style is created, so an early exit, a Nothing Style and a
        ' failing constructor all return Nothing.
        Dim _eStyle As WPF_Style.CSComboBoxStyle = Nothing

        ' A non-Nothing retEx from an earlier call makes this call do nothing: the function leaves
        ' before _eStyle is returned, so the result is Nothing and retEx keeps its old exception.
        ' A caller can therefore run several conversions with one retEx and check it once at the
        ' end, but must set it back to Nothing before reusing it.
        If [retEx] IsNot Nothing Then Exit Function

        If Style IsNot Nothing Then

            '-----------------------------------------------------------------------------------------------
            '- Convert Style für CSComboBox
            '-----------------------------------------------------------------------------------------------
            Try

                ' Created inside the Try, so an error from the constructor is reported through
                ' retEx instead of being thrown.
                _eStyle = New WPF_Style.CSComboBoxStyle

                ' A sub-style is copied only when the source holds one. A Nothing source member is
                ' skipped and the target keeps whatever the new style starts with.
                If Style.Combo_Disabled IsNot Nothing Then _eStyle.Combo_Disabled = Style.Combo_Disabled.Clone       'ComboBox gesperrt
                If Style.Combo_Enabled IsNot Nothing Then _eStyle.Combo_Enabled = Style.Combo_Enabled.Clone         'ComboBox normal
                If Style.Combo_Focused IsNot Nothing Then _eStyle.Combo_Focused = Style.Combo_Focused.Clone         'ComboBox focussiert


            Catch ex As System.Exception
                ' Any error ends the copy at that point. The caller then gets the partly filled
                ' style, not Nothing, together with retEx, so check retEx before using the result.
                [retEx] = ex
            End Try

        Else
            ' A Nothing Style is reported as an ArgumentException in retEx and is never thrown.
            [retEx] = New ArgumentException("Style darf nicht Nothing sein.")
        End If

        ' Nothing for a skipped call or a Nothing Style. Partly filled when retEx was set inside
        ' the Try.
        Return _eStyle

    End Function
#End Region

#Region "CSCheckBox"
    ''' <summary>
    ''' Konvertiert Windows-CheckBoxStyle nach WPF-CheckBoxStyle.
    ''' </summary>
    ''' <param name="Style">zu konvertierender CheckBoxStyle</param>
    ''' <param name="retEx">Rückgabefeld Fehler</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertStyleToWpfStyle(ByVal Style As C_Style.CSCheckBoxStyle, Optional ByRef [retEx] As System.Exception = Nothing) As WPF_Style.CSCheckBoxStyle

        Dim _eStyle As WPF_Style.CSCheckBoxStyle = Nothing

        ' Same rule as the other overloads: an exception already in retEx skips the conversion and
        ' returns Nothing.
        If [retEx] IsNot Nothing Then Exit Function

        If Style IsNot Nothing Then

            '-----------------------------------------------------------------------------------------------
            '- Convert Style für CSCheckBox
            '-----------------------------------------------------------------------------------------------
            Try

                _eStyle = New WPF_Style.CSCheckBoxStyle

                ' Each state is copied on its own. A missing state is skipped and does not stop
                ' the others.
                If Style.CheckBox_Disabled IsNot Nothing Then _eStyle.CheckBox_Disabled = Style.CheckBox_Disabled.Clone    'CheckBox gesperrt
                If Style.CheckBox_Enabled IsNot Nothing Then _eStyle.CheckBox_Enabled = Style.CheckBox_Enabled.Clone     'CheckBox normal
                If Style.CheckBox_Focused IsNot Nothing Then _eStyle.CheckBox_Focused = Style.CheckBox_Focused.Clone     'CheckBox focussiert
                ' The Global variants are copied independently of the row-level ones, so either
                ' set may be missing in the source.
                If Style.CheckBox_GlobalDisabled IsNot Nothing Then _eStyle.CheckBox_GlobalDisabled = Style.CheckBox_GlobalDisabled.Clone 'CheckBox gesperrt außerhalb der Zeile
                If Style.CheckBox_GlobalEnabled IsNot Nothing Then _eStyle.CheckBox_GlobalEnabled = Style.CheckBox_GlobalEnabled.Clone  'CheckBox normal außerhalb der Zeile
                If Style.CheckBox_GlobalFocused IsNot Nothing Then _eStyle.CheckBox_GlobalFocused = Style.CheckBox_GlobalFocused.Clone 'CheckBox focussiert außerhalb der Zeile

            Catch ex As System.Exception
                ' Members copied before the error stay set in the returned style. Members after it
                ' stay as the new style starts them.
                [retEx] = ex
            End Try

        Else
            ' Reported, not thrown. The result is Nothing.
            [retEx] = New ArgumentException("Style darf nicht Nothing sein.")
        End If

        Return _eStyle

    End Function
#End Region

#Region "CSLabel"
    ''' <summary>
    ''' Konvertiert Windows-LabelStyle nach WPF-LabelStyle.
    ''' </summary>
    ''' <param name="Style">zu konvertierender LabelStyle</param>
    ''' <param name="retEx">Rückgabefeld Fehler</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertStyleToWpfStyle(ByVal Style As C_Style.CSLabelStyle, Optional ByRef [retEx] As System.Exception = Nothing) As WPF_Style.CSLabelStyle

        Dim _eStyle As WPF_Style.CSLabelStyle = Nothing

        ' An exception already in retEx skips the conversion and returns Nothing, leaving retEx as
        ' it was.
        If [retEx] IsNot Nothing Then Exit Function

        If Style IsNot Nothing Then

            '-----------------------------------------------------------------------------------------------
            '- Convert Style für CSLabel
            '-----------------------------------------------------------------------------------------------
            Try

                _eStyle = New WPF_Style.CSLabelStyle

                ' Sub-styles are copied only when present, in this order. If one throws, the ones
                ' below it, and the two colours at the end, are not copied.
                If Style.Label_CaptionActive IsNot Nothing Then _eStyle.Label_CaptionActive = Style.Label_CaptionActive.Clone   'CaptionLabel aktuell / gewählt
                If Style.Label_CaptionImportant IsNot Nothing Then _eStyle.Label_CaptionImportant = Style.Label_CaptionImportant.Clone  'CaptionLabel wichtig ( z.B. Journal )
                If Style.Label_CaptionNormal IsNot Nothing Then _eStyle.Label_CaptionNormal = Style.Label_CaptionNormal.Clone    'CaptionLabel normal !!
                If Style.Label_Click IsNot Nothing Then _eStyle.Label_Click = Style.Label_Click.Clone             'Click-Labels ( z.B. Reiter-Optionen )
                If Style.Label_Error_Headline IsNot Nothing Then _eStyle.Label_Error_Headline = Style.Label_Error_Headline.Clone  'headline in 'AnyError'
                If Style.Label_Error_Message IsNot Nothing Then _eStyle.Label_Error_Message = Style.Label_Error_Message.Clone   'message in 'AnyError'
                If Style.Label_Error_Normal IsNot Nothing Then _eStyle.Label_Error_Normal = Style.Label_Error_Normal.Clone   'Label in "AnyError"
                If Style.Label_FilterSelection_Normal IsNot Nothing Then _eStyle.Label_FilterSelection_Normal = Style.Label_FilterSelection_Normal.Clone 'Label in Filterauswahl
                If Style.Label_Headline IsNot Nothing Then _eStyle.Label_Headline = Style.Label_Headline.Clone       'normale Label-Überschrift
                If Style.Label_HeadlineActive IsNot Nothing Then _eStyle.Label_HeadlineActive = Style.Label_HeadlineActive.Clone 'Label-Überschrift ( aktuell )
                If Style.Label_HeadlineHighlighted IsNot Nothing Then _eStyle.Label_HeadlineHighlighted = Style.Label_HeadlineHighlighted.Clone 'Label-Überschrift ( leicht rot )
                If Style.Label_HeadlineHighlightedActive IsNot Nothing Then _eStyle.Label_HeadlineHighlightedActive = Style.Label_HeadlineHighlightedActive.Clone  'Label-Überschrift ( rot )
                If Style.Label_Info IsNot Nothing Then _eStyle.Label_Info = Style.Label_Info.Clone            'BackColor = Normal Color
                If Style.Label_Layer IsNot Nothing Then _eStyle.Label_Layer = Style.Label_Layer.Clone          'Layer-Label auf einem Reiter(Druckqueue)
                If Style.Label_Login_Normal IsNot Nothing Then _eStyle.Label_Login_Normal = Style.Label_Login_Normal.Clone  'Labels in Login-Maske
                If Style.Label_MessageBox_Headline IsNot Nothing Then _eStyle.Label_MessageBox_Headline = Style.Label_MessageBox_Headline.Clone 'MessageBox-Ueberschriften
                If Style.Label_MessageBox_Normal IsNot Nothing Then _eStyle.Label_MessageBox_Normal = Style.Label_MessageBox_Normal.Clone  'MessageBox
                ' The two colours are assigned as they are, with no Nothing check and no Clone,
                ' unlike the sub-styles above. They are the last steps, so any earlier error
                ' leaves them unset.
                _eStyle.SeperatorColor = Style.SeperatorColor
                _eStyle.Label_Click_MouseOverForeColor = Style.Label_Click_MouseOverForeColor

            Catch ex As System.Exception
                ' The returned style can be partly filled at this point. Check retEx before using
                ' it.
                [retEx] = ex
            End Try

        Else
            ' Reported, not thrown. The result is Nothing.
            [retEx] = New ArgumentException("Style darf nicht Nothing sein.")
        End If

        Return _eStyle

    End Function
#End Region

#Region "CSListView"
    ''' <summary>
    ''' Konvertiert Windows-ListViewStyle nach WPF-ListViewStyle.
    ''' </summary>
    ''' <param name="Style">zu konvertierender ListViewStyle</param>
    ''' <param name="retEx">Rückgabefeld Fehler</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertStyleToWpfStyle(ByVal Style As C_Style.CSListViewStyle, Optional ByRef [retEx] As System.Exception = Nothing) As WPF_Style.CSListViewStyle

        Dim _eStyle As WPF_Style.CSListViewStyle = Nothing

        ' An exception already in retEx skips the conversion and returns Nothing, leaving retEx as
        ' it was.
        If [retEx] IsNot Nothing Then Exit Function

        If Style IsNot Nothing Then

            '-----------------------------------------------------------------------------------------------
            '- Convert Style für CSListView
            '-----------------------------------------------------------------------------------------------
            Try

                _eStyle = New WPF_Style.CSListViewStyle

                ' Images, fonts and item sub-styles are each copied only when the source holds
                ' one. A missing member is skipped and the others are still copied.
                If Style.img_ContextMenu_SetListViewHeaderDefault IsNot Nothing Then _eStyle.img_ContextMenu_SetListViewHeaderDefault = Style.img_ContextMenu_SetListViewHeaderDefault.Clone 'Image im ContextMenu eines Grid für Breite/Reihenfolge des Grids als

                If Style.ListView_HeaderAscendingImage IsNot Nothing Then _eStyle.ListView_HeaderAscendingImage = Style.ListView_HeaderAscendingImage.Clone  'Image im Kopf - sortiert aufsteigend
                If Style.ListView_HeaderAscending_Font IsNot Nothing Then _eStyle.ListView_HeaderAscending_Font = Style.ListView_HeaderAscending_Font.Clone 'Font der Gridüberschrift - sortiert aufsteigend
                If Style.ListView_HeaderDescendingImage IsNot Nothing Then _eStyle.ListView_HeaderDescendingImage = Style.ListView_HeaderDescendingImage.Clone  'Image im Kopf - sortiert absteigend
                If Style.ListView_HeaderDescending_Font IsNot Nothing Then _eStyle.ListView_HeaderDescending_Font = Style.ListView_HeaderDescending_Font.Clone  'Font der Gridüberschrift - sortiert absteigend
                If Style.ListView_HeaderNormal_Font IsNot Nothing Then _eStyle.ListView_HeaderNormal_Font = Style.ListView_HeaderNormal_Font.Clone 'Font
                If Style.ListView_SelectedItem_Font IsNot Nothing Then _eStyle.ListView_SelectedItem_Font = Style.ListView_SelectedItem_Font.Clone 'Schrift für einen markierten Eintrag

                ' The item styles are grouped by use: disabled rows, document positions,
                ' documents, goods movements and special rows. The grouping does not matter; each
                ' member is independent.
                If Style.ListViewItem_Disabled1 IsNot Nothing Then _eStyle.ListViewItem_Disabled1 = Style.ListViewItem_Disabled1.Clone     'Label ListView Item (global) normal1
                If Style.ListViewItem_Disabled2 IsNot Nothing Then _eStyle.ListViewItem_Disabled2 = Style.ListViewItem_Disabled2.Clone     'Label ListView Item (global) normal2
                If Style.ListViewItem_DocumentPosition IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition = Style.ListViewItem_DocumentPosition.Clone  'Style für ein CSLabelImage im ListView (Document = CD_Document)
                If Style.ListViewItem_DocumentPosition_Comment IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_Comment = Style.ListViewItem_DocumentPosition_Comment.Clone  'Style für ein CSLabelImage im ListView (DocumentPosition = CD_DocumentPosition Kommentar)
                If Style.ListViewItem_DocumentPosition_Contingency IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_Contingency = Style.ListViewItem_DocumentPosition_Contingency.Clone  'Style für ein CSLabelImage im ListView (DocumentPosition = CD_DocumentPosition Eventualpositionen)
                If Style.ListViewItem_DocumentPosition_Set IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_Set = Style.ListViewItem_DocumentPosition_Set.Clone   'Style für ein CSLabelImage im ListView (DocumentPosition = CD_DocumentPosition gehört zur Gruppe)
                If Style.ListViewItem_DocumentPosition_FormFeed IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_FormFeed = Style.ListViewItem_DocumentPosition_FormFeed.Clone   'Style für ein Seitenumbruch
                If Style.ListViewItem_DocumentPosition_SetDisplay IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_SetDisplay = Style.ListViewItem_DocumentPosition_SetDisplay.Clone 'Style für ein CSLabelImage im ListView (DocumentPosition = CD_DocumentPosition Gruppenanzeige )
                If Style.ListViewItem_DocumentPosition_SetPosition IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_SetPosition = Style.ListViewItem_DocumentPosition_SetPosition.Clone 'Style für ein CSLabelImage im ListView (DocumentPosition = CD_DocumentPosition Gruppe)
                If Style.ListViewItem_DocumentPosition_SetPositionDisplay IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_SetPositionDisplay = Style.ListViewItem_DocumentPosition_SetPositionDisplay.Clone 'Style für ein CSLabelImage im ListView (DocumentPosition = CD_DocumentPosition Gruppenanzeige Position )
                If Style.ListViewItem_DocumentPosition_SubTotal IsNot Nothing Then _eStyle.ListViewItem_DocumentPosition_SubTotal = Style.ListViewItem_DocumentPosition_SubTotal.Clone 'Style für ein CSLabelImage im ListView (DocumentPosition = CD_DocumentPosition Zwischensumme)

                If Style.ListViewItem_Document_Bill IsNot Nothing Then _eStyle.ListViewItem_Document_Bill = Style.ListViewItem_Document_Bill.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Rechnungen)
                If Style.ListViewItem_Document_Booking IsNot Nothing Then _eStyle.ListViewItem_Document_Booking = Style.ListViewItem_Document_Booking.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Buchungen)
                If Style.ListViewItem_Document_CashCancellation IsNot Nothing Then _eStyle.ListViewItem_Document_CashCancellation = Style.ListViewItem_Document_CashCancellation.Clone     'Style für ein CSLabelImage im ListView (Document = Kassenstornorechnung)
                If Style.ListViewItem_Document_Cash IsNot Nothing Then _eStyle.ListViewItem_Document_Cash = Style.ListViewItem_Document_Cash.Clone     'Style für ein CSLabelImage im ListView (Document = Kassenrechnung)
                If Style.ListViewItem_Document_Credit IsNot Nothing Then _eStyle.ListViewItem_Document_Credit = Style.ListViewItem_Document_Credit.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Gutschrift)
                If Style.ListViewItem_Document_IncomingPayments IsNot Nothing Then _eStyle.ListViewItem_Document_IncomingPayments = Style.ListViewItem_Document_IncomingPayments.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Zahlungseingänge)
                If Style.ListViewItem_Document_MainAgreement IsNot Nothing Then _eStyle.ListViewItem_Document_MainAgreement = Style.ListViewItem_Document_MainAgreement.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Rahmenvertrag)
                If Style.ListViewItem_Document_Offering IsNot Nothing Then _eStyle.ListViewItem_Document_Offering = Style.ListViewItem_Document_Offering.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Angebot)
                If Style.ListViewItem_Document_Order IsNot Nothing Then _eStyle.ListViewItem_Document_Order = Style.ListViewItem_Document_Order.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Auftrag)
                If Style.ListViewItem_Document_VoucherAccounting IsNot Nothing Then _eStyle.ListViewItem_Document_VoucherAccounting = Style.ListViewItem_Document_VoucherAccounting.Clone     'Style für ein CSLabelImage im ListView (Document = CD_Document Belege/Kontierungen)

                If Style.ListViewItem_IncomingGoodsMovement_Booking IsNot Nothing Then _eStyle.ListViewItem_IncomingGoodsMovement_Booking = Style.ListViewItem_IncomingGoodsMovement_Booking.Clone   'Style für ein CSLabelImage im ListView (ListViewItem_IncomingGoodsMovement_Booking = CD_DeliveryNoteItem zugebucht)
                If Style.ListViewItem_IncomingGoodsMovement_New IsNot Nothing Then _eStyle.ListViewItem_IncomingGoodsMovement_New = Style.ListViewItem_IncomingGoodsMovement_New.Clone       'Style für ein CSLabelImage im ListView (ListViewItem_IncomingGoodsMovement_New = CD_DeliveryNoteItem neu geliefert)
                If Style.ListViewItem_IncomingGoodsMovement_Old IsNot Nothing Then _eStyle.ListViewItem_IncomingGoodsMovement_Old = Style.ListViewItem_IncomingGoodsMovement_Old.Clone       'Style für ein CSLabelImage im ListView (ListViewItem_IncomingGoodsMovement_Old = CD_DeliveryNoteItem alt geliefert)
                If Style.ListViewItem_IncomingGoodsMovement_Total IsNot Nothing Then _eStyle.ListViewItem_IncomingGoodsMovement_Total = Style.ListViewItem_IncomingGoodsMovement_Total.Clone     'Style für ein CSLabelImage im ListView (ListViewItem_IncomingGoodsMovement_Total = Anzahl Gesamt)

                If Style.ListViewItem_NoFound IsNot Nothing Then _eStyle.ListViewItem_NoFound = Style.ListViewItem_NoFound.Clone             'Style für ein CSLabelImage im ListView (Kein Suchergebnis darstellen)
                If Style.ListViewItem_SpecialNegative IsNot Nothing Then _eStyle.ListViewItem_SpecialNegative = Style.ListViewItem_SpecialNegative.Clone       'Style für ein CSLabelImage im ListView (Negativ Sonderstyle)
                If Style.ListViewItem_SpecialPositive IsNot Nothing Then _eStyle.ListViewItem_SpecialPositive = Style.ListViewItem_SpecialPositive.Clone       'Style für ein CSLabelImage im ListView (Positiv Sonderstyle)
                If Style.ListViewItem_SpecialNeutral IsNot Nothing Then _eStyle.ListViewItem_SpecialNeutral = Style.ListViewItem_SpecialNeutral.Clone       'Style für ein CSLabelImage im ListView (Neutral Sonderstyle)

                ' The control-level states follow the item styles. A failure in any item style
                ' above leaves these and all colours below unset.
                If Style.ListView_Disabled IsNot Nothing Then _eStyle.ListView_Disabled = Style.ListView_Disabled.Clone   'ListView gesperrt global
                If Style.ListView_Enabled IsNot Nothing Then _eStyle.ListView_Enabled = Style.ListView_Enabled.Clone    'ListView normal global
                If Style.ListView_Focused IsNot Nothing Then _eStyle.ListView_Focused = Style.ListView_Focused.Clone    'ListView focussiert global
                ' From here on, colours are assigned directly, with no Nothing check and no Clone.
                ' The ascending, descending and normal header groups each carry two background
                ' colours, a border colour and a fore colour. Keep the three groups in step when
                ' adding a member.
                _eStyle.ListView_HeaderAscending_BackgroundColor1 = Style.ListView_HeaderAscending_BackgroundColor1  'Color für einen 3D - Effekt ( dunkelste Farbe )
                _eStyle.ListView_HeaderAscending_BackgroundColor2 = Style.ListView_HeaderAscending_BackgroundColor2  'Color für einen 3D - Effekt ( hellste Farbe )
                _eStyle.ListView_HeaderAscending_BorderColor = Style.ListView_HeaderAscending_BorderColor           'Color für einen Kopf - Rahmen
                _eStyle.ListView_HeaderAscending_ForeColor = Style.ListView_HeaderAscending_ForeColor             'Color für einen Kopf - Schriftcolor
                _eStyle.ListView_HeaderBar_BackgroundColor = Style.ListView_HeaderBar_BackgroundColor             'Farbe der Kopfleiste in Gridraum
                _eStyle.ListView_HeaderDescending_BackgroundColor1 = Style.ListView_HeaderDescending_BackgroundColor1 'Color für einen 3D - Effekt ( dunkelste Farbe )
                _eStyle.ListView_HeaderDescending_BackgroundColor2 = Style.ListView_HeaderDescending_BackgroundColor2 'Color für einen 3D - Effekt ( hellste Farbe )
                _eStyle.ListView_HeaderDescending_BorderColor = Style.ListView_HeaderDescending_BorderColor      'Color für einen Kopf - Rahmen
                _eStyle.ListView_HeaderDescending_ForeColor = Style.ListView_HeaderDescending_ForeColor        'Color für einen Kopf - Schriftcolor
                _eStyle.ListView_HeaderNormal_BackgroundColor1 = Style.ListView_HeaderNormal_BackgroundColor1  'Color für einen 3D - Effekt ( dunkelste Farbe )
                _eStyle.ListView_HeaderNormal_BackgroundColor2 = Style.ListView_HeaderNormal_BackgroundColor2  'Color für einen 3D - Effekt ( hellste Farbe )
                _eStyle.ListView_HeaderNormal_BorderColor = Style.ListView_HeaderNormal_BorderColor           'Color für einen Kopf - Rahmen
                _eStyle.ListView_HeaderNormal_ForeColor = Style.ListView_HeaderNormal_ForeColor             'Color für einen Kopf - Schriftcolor
                _eStyle.ListView_SelectedItem_BackgroundColor1 = Style.ListView_SelectedItem_BackgroundColor1  'Color für einen 3D - Effekt ( dunkelste Farbe )
                _eStyle.ListView_SelectedItem_BackgroundColor2 = Style.ListView_SelectedItem_BackgroundColor2  'Color für einen 3D - Effekt ( hellste Farbe )
                _eStyle.ListView_SelectedItem_ForeColor = Style.ListView_SelectedItem_ForeColor             'Color für den Eintrag - Schriftcolor
                ' The hit colours are the last steps. They are set only if every copy above
                ' succeeded.
                _eStyle.ListViewItem_Hit_SelectedBackcolor = Style.ListViewItem_Hit_SelectedBackcolor           'BackColor eines SearchedItems wenn der Eintrag selectiert ist
                _eStyle.ListViewItem_Hit_UnSelectedBackcolor = Style.ListViewItem_Hit_UnSelectedBackcolor         'BackColor eines SearchedItems wenn der Eintrag nicht selectiert ist


            Catch ex As System.Exception
                ' The returned style can be partly filled at this point. Check retEx before using
                ' it.
                [retEx] = ex
            End Try

        Else
            ' Reported, not thrown. The result is Nothing.
            [retEx] = New ArgumentException("Style darf nicht Nothing sein.")
        End If

        Return _eStyle

    End Function
#End Region

#Region "CS_Grid Addendum"
    ''' <summary>
    ''' This overload is chosen when the argument's static type is CSPanelStyle. It returns a
    ''' CSGridStyle filled from the panel settings, not a panel style. It follows the same retEx and
    ''' Nothing rules as the other overloads.
    ''' </summary>
    Public Function ConvertStyleToWpfStyle(ByVal Style As CSPanelStyle, Optional ByRef retEx As System.Exception = Nothing) As CSGridStyle

        Dim _eStyle As CSGridStyle = Nothing

        ' An exception already in retEx skips the conversion and returns Nothing, leaving retEx as
        ' it was.
        If retEx IsNot Nothing Then Exit Function

        If Style IsNot Nothing Then

            '-----------------------------------------------------------------------------------------------
            '- Convert Style für CSGrid
            '-----------------------------------------------------------------------------------------------
            Try

                ' Created inside the Try, so a constructor error goes to retEx and the result
                ' stays Nothing.
                _eStyle = New CSGridStyle

                ' Each panel sub-style is copied only when present. Missing ones keep the value
                ' the new CSGridStyle starts with.
                If Style.Panel_BackGroundActive IsNot Nothing Then _eStyle.Panel_BackGroundActive = Style.Panel_BackGroundActive.Clone 'HintergrundPanel aktuell / gewählt
                If Style.Panel_BackGroundError IsNot Nothing Then _eStyle.Panel_BackGroundError = Style.Panel_BackGroundError.Clone 'HintergrundPanel in Fehlermeldung
                If Style.Panel_BackGroundGlobal IsNot Nothing Then _eStyle.Panel_BackGroundGlobal = Style.Panel_BackGroundGlobal.Clone 'HintergrundPanel global
                If Style.Panel_BackGroundHighlighted IsNot Nothing Then _eStyle.Panel_BackGroundHighlighted = Style.Panel_BackGroundHighlighted.Clone 'HintergrundPanel ein wenig Rot (z.B. Journal)
                If Style.Panel_BackGroundHighlightedActive IsNot Nothing Then _eStyle.Panel_BackGroundHighlightedActive = Style.Panel_BackGroundHighlightedActive.Clone 'HintergrundPanel Rot (z.B. Journal)
                If Style.Panel_BackGroundLogin IsNot Nothing Then _eStyle.Panel_BackGroundLogin = Style.Panel_BackGroundLogin.Clone 'HintergrundPanel Login
                If Style.Panel_BackGroundMessageBox IsNot Nothing Then _eStyle.Panel_BackGroundMessageBox = Style.Panel_BackGroundMessageBox.Clone 'HintergrundPanel MessageBox
                If Style.Panel_BackGroundNormal IsNot Nothing Then _eStyle.Panel_BackGroundNormal = Style.Panel_BackGroundNormal.Clone 'HintergrundPanel normal
                If Style.Panel_FilterSelection IsNot Nothing Then _eStyle.Panel_FilterSelection = Style.Panel_FilterSelection.Clone 'HintergrundPanel für Filterauswahl
                If Style.Panel_FunctionActive IsNot Nothing Then _eStyle.Panel_FunctionActive = Style.Panel_FunctionActive.Clone 'FunktionsPanel aktuell / gewählt
                If Style.Panel_FunctionError IsNot Nothing Then _eStyle.Panel_FunctionError = Style.Panel_FunctionError.Clone 'FunktionsPanel in Fehlermeldung
                If Style.Panel_FunctionHighlightedActive IsNot Nothing Then _eStyle.Panel_FunctionHighlightedActive = Style.Panel_FunctionHighlightedActive.Clone 'FunktionsPanel hervorgehoben aktuell
                If Style.Panel_FunctionHighlightedNormal IsNot Nothing Then _eStyle.Panel_FunctionHighlightedNormal = Style.Panel_FunctionHighlightedNormal.Clone 'FunktionsPanel hervorgehoben normal
                If Style.Panel_FunctionMessageBox IsNot Nothing Then _eStyle.Panel_FunctionMessageBox = Style.Panel_FunctionMessageBox.Clone 'FunktionsPanel in MessageBox
                If Style.Panel_FunctionNormal IsNot Nothing Then _eStyle.Panel_FunctionNormal = Style.Panel_FunctionNormal.Clone 'FunktionsPanel normal
                If Style.Panel_Normal IsNot Nothing Then _eStyle.Panel_Normal = Style.Panel_Normal.Clone 'normal in Panel geschrieben
                If Style.Panel_OptionNormal IsNot Nothing Then _eStyle.Panel_OptionNormal = Style.Panel_OptionNormal.Clone      'Buttons in Panels ode. GroupeBoxen


            Catch ex As System.Exception
                ' Sub-styles copied before the error stay set in the returned grid style.
                retEx = ex
            End Try

        Else
            ' Reported, not thrown. The result is Nothing.
            retEx = New ArgumentException("Style darf nicht Nothing sein.")
        End If

        Return _eStyle

    End Function

#End Region

#Region "CS_Tabcontrol"
    ''' <summary>
    ''' Konvertiert Windows-TabControlStyle nach WPF-TabControlStyle.
    ''' </summary>
    ''' <param name="Style">zu konvertierender TabControlStyle</param>
    ''' <param name="retEx">Rückgabefeld Fehler</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertStyleToWpfStyle(ByVal Style As C_Style.CSTabControlStyle, Optional ByRef [retEx] As System.Exception = Nothing) As WPF_Style.CSTabControlStyle


        Dim _eStyle As WPF_Style.CSTabControlStyle = Nothing

        ' An exception already in retEx skips the conversion and returns Nothing, leaving retEx as
        ' it was.
        If [retEx] IsNot Nothing Then Exit Function

        If Style IsNot Nothing Then

            '-----------------------------------------------------------------------------------------------
            '- Convert Style für CSTabControl
            '-----------------------------------------------------------------------------------------------
            Try
                ' Created inside the Try, so a constructor error goes to retEx and the result
                ' stays Nothing.
                _eStyle = New WPF_Style.CSTabControlStyle

                ' Colours are assigned directly. Only the two caption fonts are checked for
                ' Nothing and cloned.
                _eStyle.TabControl_DisabledCaptionBackgroundColor1 = Style.TabControl_DisabledCaptionBackgroundColor1     'back1 der Caption für einen gesperrten Reiter
                _eStyle.TabControl_DisabledCaptionBackgroundColor2 = Style.TabControl_DisabledCaptionBackgroundColor2     'back2 der Caption für einen gesperrten Reiter
                ' A Nothing disabled font is skipped. The colours around it are still copied.
                If Style.TabControl_DisabledCaptionTextFont IsNot Nothing Then _eStyle.TabControl_DisabledCaptionTextFont = Style.TabControl_DisabledCaptionTextFont.Clone   'Font der Caption für einen gesperrten Reiter
                _eStyle.TabControl_DisabledForeColor = Style.TabControl_DisabledForeColor                   'Schriftfarbe der Caption für einen gesperrten Reiter

                ' Enabled tabs have a single caption background colour, while disabled tabs above
                ' use two.
                _eStyle.TabControl_EnabledCaptionBackgroundColor = Style.TabControl_EnabledCaptionBackgroundColor    'Hintergrundfarbe der Caption für einen normalen Reiter
                If Style.TabControl_EnabledCaptionTextFont IsNot Nothing Then _eStyle.TabControl_EnabledCaptionTextFont = Style.TabControl_EnabledCaptionTextFont.Clone   'Font der Caption für einen normalen Reiter
                _eStyle.TabControl_EnabledForeColor = Style.TabControl_EnabledForeColor                     'Schriftfarbe der Caption für einen normalen Reiter
                _eStyle.TabControl_TabBorderColor = Style.TabControl_TabBorderColor                      'Farbe des Randes der Reiter
                _eStyle.TabControl_TabPagesBackColor = Style.TabControl_TabPagesBackColor                   'Hintergrundfarbe der TabPages

            Catch ex As System.Exception
                ' The steps run top to bottom, so an error leaves the members after the failing
                ' one unset in the returned style.
                [retEx] = ex
            End Try

        Else
            ' Reported, not thrown. The result is Nothing.
            [retEx] = New ArgumentException("Style darf nicht Nothing sein.")
        End If

        Return _eStyle

    End Function
#End Region

#Region "CS_Button"
    ''' <summary>
    ''' Konvertiert Windows-ButtonStyle nach WPF-ButtonStyle.
    ''' </summary>
    ''' <param name="Style">zu konvertierender ButtonStyle</param>
    ''' <param name="retEx">Rückgabefeld Fehler</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertStyleToWpfStyle(ByVal Style As C_Style.CSButtonStyle, Optional ByRef [retEx] As System.Exception = Nothing) As WPF_Style.CSButtonStyle

        Dim _eStyle As WPF_Style.CSButtonStyle = Nothing

        ' An exception already in retEx skips the conversion and returns Nothing, leaving retEx as
        ' it was.
        If [retEx] IsNot Nothing Then Exit Function

        If Style IsNot Nothing Then

            '-----------------------------------------------------------------------------------------------
            '- Convert Style für CSButton
            '-----------------------------------------------------------------------------------------------
            Try

                ' Created inside the Try, so a constructor error goes to retEx and the result
                ' stays Nothing.
                _eStyle = New WPF_Style.CSButtonStyle

                ' No Nothing checks here, so every button sub-style must be set on the source.
                ' Calling Clone on a Nothing member throws a NullReferenceException. That lands in
                ' retEx below, and the buttons after it stay unset in the returned style.
                _eStyle.Button_Function = Style.Button_Function.Clone                   'Buttons Funktionen
                _eStyle.Button_OptionActive = Style.Button_OptionActive.Clone               'Buttons Optionen aktiv
                _eStyle.Button_OptionExistingRecords = Style.Button_OptionExistingRecords.Clone 'Buttons Optionen wenn vorhandene Datensaetze vorhanden sind
                _eStyle.Button_OptionNormal = Style.Button_OptionNormal.Clone             'Buttons Optionen normal
                _eStyle.Button_OptionSubActive = Style.Button_OptionSubActive.Clone          'Buttons Optionen Unterpunkte aktiv
                _eStyle.Button_OptionSubExistingRecords = Style.Button_OptionSubExistingRecords.Clone 'Buttons Optionen Unterpunkte wenn vorhandene Datensaetze vorhanden sind
                _eStyle.Button_OptionSubNormal = Style.Button_OptionSubNormal.Clone         'Buttons Optionen Unterpunkte normal

            Catch ex As System.Exception
                ' A Nothing button sub-style in the source ends up here. The result is returned
                ' partly filled.
                [retEx] = ex
            End Try

        Else
            ' Reported, not thrown. The result is Nothing.
            [retEx] = New ArgumentException("Style darf nicht Nothing sein.")
        End If

        Return _eStyle

    End Function
#End Region

End Module
End Namespace
