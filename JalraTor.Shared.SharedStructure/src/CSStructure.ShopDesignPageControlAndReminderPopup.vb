' Copies the design settings of a shop page control onto another control, recursing through its
' child controls, and defines plain data classes for workflow settings and reminder popups.
' CopySettings either fills a target it is given or builds a new one with zeroed keys. It then
' walks both child lists by index: target children are reused, missing ones are appended, and
' surplus ones are queued in the deleted list. The reminder popup entry can point to an event,
' document, ticket or meeting source, and its caption property adds one origin line per source
' that is set. The event, document, ticket and meeting entry classes each clone into a new
' instance with the same field values.
Imports CSMail
Imports Newtonsoft.Json
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Partial Class CSStructure
    Partial Class clsShopDesignPageControl
        Implements ICloneable

        ' Allgemeine Einstellungen

        ' Einstellungen wenn FilePath Text ist.

        ' Einstellungen wenn FilePath Text

        ' Allgemeine Einstellungen

        ' Nur bei Tab-Control

        ' Bei CS-Car 


        Public Function CopySettings(ByRef TargetControl As clsShopDesignPageControl, ByVal withSubItems As Boolean) As clsShopDesignPageControl
            ' TargetControl is ByRef, so when the caller passes Nothing its variable receives the
            ' new instance as well as the return value. Only a new target gets zeroed keys,
            ' cleared save info and the source's ControlTyp. An existing target keeps its own
            ' IdKey, PageIdKey, BaseControlIdKey and ControlTyp.
            If TargetControl Is Nothing Then
                TargetControl = New clsShopDesignPageControl
                ' IdKey muss immer neu sein
                TargetControl.IdKey = 0
                TargetControl.PageIdKey = 0
                TargetControl.BaseControlIdKey = 0
                TargetControl.clsSaveInfo = Nothing
                TargetControl.ControlTyp = ControlTyp
            End If


            With TargetControl
                .Alignment = Alignment
                .ArtIdKey = ArtIdKey
                ' Colors are cloned, so later edits to the target's color objects do not reach the
                ' source. The other settings are assigned as they are.
                .BackgroundColor = If(BackgroundColor Is Nothing, Nothing, BackgroundColor.Clone)
                .BackgroundColor2 = If(BackgroundColor2 Is Nothing, Nothing, BackgroundColor2.Clone)

                .BackgroundIamge = BackgroundIamge
                .BackgroundIamge2 = BackgroundIamge2
                .BackgroundIamge3 = BackgroundIamge3

                .BackgroundImageAttachment = BackgroundImageAttachment
                .BackgroundImageAttachment2 = BackgroundImageAttachment2
                .BackgroundImageAttachment3 = BackgroundImageAttachment3

                .BackgroundImagePostion = BackgroundImagePostion
                .BackgroundImagePostion2 = BackgroundImagePostion2
                .BackgroundImagePostion3 = BackgroundImagePostion3

                .BackgroundImageRepeat = BackgroundImageRepeat
                .BackgroundImageRepeat2 = BackgroundImageRepeat2
                .BackgroundImageRepeat3 = BackgroundImageRepeat3

                .BorderColor = If(BorderColor Is Nothing, Nothing, BorderColor.Clone)
                .BorderColor_Hover = If(BorderColor_Hover Is Nothing, Nothing, BorderColor_Hover.Clone)
                .BorderStyle = BorderStyle
                .BorderWidth = BorderWidth
                .ContentBinary = ContentBinary
                .ContentName = ContentName
                .ContentText = ContentText
                .Facebook_LikeButton_ColorType = Facebook_LikeButton_ColorType
                .Facebook_LikeButton_Font = Facebook_LikeButton_Font
                .Facebook_LikeButton_HasSendButton = Facebook_LikeButton_HasSendButton
                .Facebook_LikeButton_ShowFaces = Facebook_LikeButton_ShowFaces
                .Facebook_LikeButton_Style = Facebook_LikeButton_Style
                .FontAlign = FontAlign
                .FontAlign2 = FontAlign2
                .FontBold = FontBold
                .FontBold2 = FontBold2
                .FontItalic = FontItalic
                .FontItalic2 = FontItalic2
                .FontName = FontName
                .FontName2 = FontName2
                .FontSize = FontSize
                .FontSize2 = FontSize2
                .FontStrikethrough = FontStrikethrough
                .FontStrikethrough2 = FontStrikethrough2
                .FontUnderline = FontUnderline
                .FontUnderline2 = FontUnderline2
                .ForegroundColor = If(ForegroundColor Is Nothing, Nothing, ForegroundColor.Clone)
                .ForegroundColor2 = If(ForegroundColor2 Is Nothing, Nothing, ForegroundColor2.Clone)
                .HeaderAlign = HeaderAlign
                .HeaderHeight = HeaderHeight
                .HeaderHeightType = HeaderHeightType
                .HeaderText = HeaderText
                .Height = Height
                .ImageAlign = ImageAlign
                .ImageHeight = ImageHeight
                .ImageHeightType = ImageHeightType
                .Margin = Margin
                .MarginFull = MarginFull
                .MaterialGroupIdKey = MaterialGroupIdKey
                .Padding = Padding
                .PaddingFull = PaddingFull
                .PositionLeft = PositionLeft
                .PositionLeftSizeType = PositionLeftSizeType
                .PositionTop = PositionTop
                .PositionTopSizeType = PositionTopSizeType
                .PositionType = PositionType
                .Radius = Me.Radius
                .Radius_Hover = Radius_Hover
                .RowHeight = RowHeight
                ' Children are matched by position. For example, with 3 source children and 1
                ' target child, target child 0 is overwritten in place and source children 1 and 2
                ' are appended as new copies with zeroed keys.
                If withSubItems Then
                    For i As Integer = 0 To SubControls.Count - 1
                        If i < .SubControls.Count Then
                            ' The recursive call passes the same flag, so the whole subtree is
                            ' synchronised, not just the first level.
                            SubControls(i).CopySettings(.SubControls(i), withSubItems)
                            ' Each child is re-linked to the target's keys. For a target created
                            ' above, both keys are 0.
                            .SubControls(i).BaseControlIdKey = .IdKey
                            .SubControls(i).PageIdKey = .PageIdKey
                        Else
                            ' The append happens when the loop index equals the current target
                            ' count, so the new copy lands at index i and the next two lines
                            ' address it.
                            .SubControls.Add(SubControls(i).CopySettings(Nothing, withSubItems))
                            .SubControls(i).BaseControlIdKey = .IdKey
                            .SubControls(i).PageIdKey = .PageIdKey
                        End If

                    Next
                    ' For example, with 2 source children and 4 target children, indexes 2 and 3
                    ' are queued as deleted while the target still holds 4 children.
                    If .SubControls.Count > SubControls.Count Then
                        ' The target children beyond the source's count are added to
                        ' SubControls_Deleted; the ones overwritten above stay. They are not
                        ' removed from .SubControls here.
                        For i As Integer = SubControls.Count To .SubControls.Count - 1
                            .SubControls_Deleted.Add(.SubControls(i))
                        Next
                    End If
                End If
                ' These settings are copied after the children. The children only read the
                ' target's IdKey and PageIdKey, which this method never changes on an existing
                ' target, so the order has no effect on them.
                .TabPosition = TabPosition
                .TabWidth = TabWidth
                .TabWitdhTyp = TabWitdhTyp
                .TemplateIndex = TemplateIndex
                .UrlLink = UrlLink
                .Width = Width
                .ZIndex = ZIndex
            End With

            ' The returned object is the same instance TargetControl now refers to, which lets the
            ' append in the child loop use the return value directly.
            Return TargetControl
        End Function

    End Class


    ''' <summary>
    ''' Every object-typed property here except ProgramWorkflowReportDocumentCopy starts as a new
    ''' instance, so it can be read without a null check. ProgramWorkflowReportDocumentCopy stays
    ''' Nothing until assigned.
    ''' </summary>
    Public Class clsProgramWorkflowForAutomailing

        Public Property DunningBasis As enumDunningBasis = enumDunningBasis.None

        Public Property ProgramWorkflowCommercialAgency_DocumentContactEvaluation As clsDocumentContactEvaluation = New clsDocumentContactEvaluation
        Public Property ProgramWorkflowBilling_DocumentContactEvaluation As clsDocumentContactEvaluation = New clsDocumentContactEvaluation
        Public Property ProgramWorkflow_NumDigits As clsWorkflowProgramNumDigits = New clsWorkflowProgramNumDigits

        Public Property ProgramWorkflowBilling_DocumentDisplayNameType As enumDocumentDisplayNameType
        Public Property ProgramWorkflowCommercialAgency_DocumentDisplayNameType As enumDocumentDisplayNameType

        Public Property ProgramWorkflowReportDocumentCopy As clsDefaultReportDocumentCopy
        Public Property ProgramWorkflowDefaultInputCustomer As clsDefaultInput = New clsDefaultInput

    End Class

    ''' <summary>
    ''' ReminderInfo starts at None, and ReminderIdKey and Time start at 0.
    ''' </summary>
    Public Class clsResetRemindInfo
        Public Property ReminderInfo As enumReminderSource = enumReminderSource.None
        Public Property ReminderIdKey As Int64
        Public Property Time As Int64
    End Class

    ''' <summary>
    ''' Document source of a reminder popup entry. MatchCode starts empty rather than Nothing, so
    ''' text checks on it never see a null.
    ''' </summary>
    Public Class clsReminderPopupEntry_Document
        Implements ICloneable

        Public Property IdKey As Int64
        Public Property MatchCode As String = String.Empty
        Public Property DocumentType As enumDocumentType = enumDocumentType.None

        ''' <summary>
        ''' All three fields are values or strings, so the clone shares nothing that can be changed
        ''' through the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsReminderPopupEntry_Document With {
                .IdKey = Me.IdKey,
                .MatchCode = Me.MatchCode,
                .DocumentType = Me.DocumentType
            }
        End Function

    End Class

    ''' <summary>
    ''' Event source of a reminder popup entry, with the same empty-string defaults as the document
    ''' source.
    ''' </summary>
    Public Class clsReminderPopupEntry_Event
        Implements ICloneable

        Public Property IdKey As Int64
        Public Property MatchCode As String = String.Empty
        Public Property EventType_MatchCode As String = String.Empty

        ''' <summary>
        ''' Member-wise copy into a new instance; strings are immutable, so the two objects stay
        ''' independent.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsReminderPopupEntry_Event With {
                .IdKey = Me.IdKey,
                .MatchCode = Me.MatchCode,
                .EventType_MatchCode = Me.EventType_MatchCode
            }
        End Function

    End Class

    ''' <summary>
    ''' Ticket source of a reminder popup entry, shaped like the event source but with a ticket type
    ''' match code.
    ''' </summary>
    Public Class clsReminderPopupEntry_Ticket
        Implements ICloneable

        Public Property IdKey As Int64
        Public Property MatchCode As String = String.Empty
        Public Property TicketType_MatchCode As String = String.Empty

        ''' <summary>
        ''' Same member-wise cloning as the other source types.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsReminderPopupEntry_Ticket With {
                .IdKey = Me.IdKey,
                .MatchCode = Me.MatchCode,
                .TicketType_MatchCode = Me.TicketType_MatchCode
            }
        End Function

    End Class

    ''' <summary>
    ''' Meeting source of a reminder popup entry; MatchCodeCaption reads MeetingData instead, which
    ''' uses Calendar.clsMeeting.
    ''' </summary>
    Public Class clsReminderPopupEntry_Meeting
        Implements ICloneable

        Public Property IdKey As Int64
        Public Property MatchCode As String = String.Empty
        Public Property MeetingType_MatchCode As String = String.Empty

        ''' <summary>
        ''' Same member-wise cloning as the other source types.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsReminderPopupEntry_Meeting With {
                .IdKey = Me.IdKey,
                .MatchCode = Me.MatchCode,
                .MeetingType_MatchCode = Me.MeetingType_MatchCode
            }
        End Function

    End Class

    Partial Public Class clsReminderPopupEntry
        Implements ICloneable

        ''' <summary>
        ''' The four source properties have no initializer and stay Nothing unless set.
        ''' MatchCodeCaption reads each one through null-conditional access.
        ''' </summary>
        Public Property ReminderIdkey As Int64
        Public Property EventData As clsReminderPopupEntry_Event
        Public Property DocumentData As clsReminderPopupEntry_Document
        Public Property TicketData As clsReminderPopupEntry_Ticket
        ''' <summary>
        ''' Unlike the other sources, the meeting is checked only by its IdKey, not by a match code.
        ''' </summary>
        Public Property MeetingData As Calendar.clsMeeting

        ' VorgangsDaten
        Public Property CallableNumber As String = ""
        ''' <summary>
        ''' MainIdKey is nullable, so Nothing marks an entry with no main record, as distinct from a
        ''' key of 0.
        ''' </summary>
        Public Property MainIdKey As Int64?
        Public Property Matchcode As String = ""

        ' Adress Daten
        Public Property AdressIdKey As Int64?
        Public Property AdressCompany1 As String = ""
        Public Property AdressCompany2 As String = ""
        Public Property AdressStreet As String = ""
        Public Property AdressNr As String = ""
        Public Property AdressZip As String = ""
        Public Property AdressCity As String = ""

        ' Kommentar Daten
        Public Property Caption As String = ""
        Public Property ReminderDate As Date
        Public Property ReminderInfo As String = ""
        Public Property ReminderTime As Int64 = 0
        Public Property ReminderPriority As enumPriority = enumPriority.None

        ''' <summary>
        ''' Builds a multi-line label: match code, caption, then one "Herkunft" line for each source
        ''' that is present, in the order event, document, ticket, meeting.
        ''' </summary>
        Public ReadOnly Property MatchCodeCaption As String
            Get
                Dim sb As New System.Text.StringBuilder()

                sb.AppendLine(Matchcode)
                sb.AppendLine(Caption)
                ' With EventData Nothing, the null-conditional yields Nothing, which
                ' IsNullOrWhiteSpace treats as blank, so no line is added.
                If Not String.IsNullOrWhiteSpace(EventData?.MatchCode) Then sb.AppendLine("Herkunft: " & EventData.MatchCode)
                If Not String.IsNullOrWhiteSpace(DocumentData?.MatchCode) Then sb.AppendLine("Herkunft: " & DocumentData.MatchCode)
                If Not String.IsNullOrWhiteSpace(TicketData?.MatchCode) Then sb.AppendLine("Herkunft: " & TicketData.MatchCode)
                ' With MeetingData Nothing, the comparison yields a null Boolean, which If treats
                ' as False.
                If (MeetingData?.IdKey > 0) Then sb.AppendLine("Herkunft: Termin")
                ' Trim only strips the ends. For example, Matchcode "A", Caption "" and event
                ' match code "E" give "A", an empty line, then "Herkunft: E". An empty Matchcode
                ' instead leaves no leading blank line.
                Return sb.ToString.Trim
            End Get
        End Property

    End Class

End Class
