' Extends the WPF Label with dependency properties that also raise INotifyPropertyChanged when
' they are set through their CLR setters. _SetValue compares the new value with the current
' property value, writes it, runs an optional onChanged callback, and then raises PropertyChanged.
' Assignments made directly through SetValue or through a binding skip that path. SetCsStyle turns
' LabelArt and the two active flags into a resource key. It looks that key up locally, then
' application-wide, and finally after loading the label styles into its own Resources.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Data
Imports System.Windows.Markup

Public Class CSLabel
    Inherits Label
    Implements INotifyPropertyChanged

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Returns False with no side effects when backingStore is Nothing or when the current value,
    ''' cast to T, equals the new one. Otherwise the order is: store the value, run onChanged, then
    ''' notify, so handlers see the updated value.
    ''' </summary>
    Protected Function _SetValue(Of T)(ByRef backingStore As DependencyProperty, value As T, <CallerMemberName> Optional propertyName As String = "", Optional onChanged As Action = Nothing) As Boolean
        If backingStore IsNot Nothing Then
            Dim currentValue As T = CType(GetValue(backingStore), T)
            If EqualityComparer(Of T).Default.Equals(currentValue, value) Then
                Return False
            Else
                SetValue(backingStore, value)
                onChanged?.Invoke()
                OnNotifyPropertyChangedChanged(propertyName)
                Return True
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' This is the plain-field counterpart of _SetValue. Because backingStore is ByRef, the
    ''' caller's field already holds the new value when onChanged runs and PropertyChanged fires.
    ''' </summary>
    Protected Function SetProperty(Of T)(ByRef backingStore As T, value As T, <CallerMemberName> Optional propertyName As String = "", Optional onChanged As Action = Nothing) As Boolean
        If EqualityComparer(Of T).Default.Equals(backingStore, value) Then
            Return False
        Else
            backingStore = value
            onChanged?.Invoke()
            OnNotifyPropertyChangedChanged(propertyName)
            Return True
        End If
    End Function

    ''' <summary>
    ''' CallerMemberName fills in the calling property's name, so callers inside a property setter
    ''' can omit the argument.
    ''' </summary>
    Protected Sub OnNotifyPropertyChangedChanged(<CallerMemberName> Optional propertyName As String = "")
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' This is recomputed on every read. It is True only when HeadlineActiv is set and
    ''' mdlCSLabel.IsHeaderLabel accepts the current LabelArt.
    ''' </summary>
    Public ReadOnly Property IsHeaderOkay As Boolean
        Get
            Return HeadlineActiv AndAlso mdlCSLabel.IsHeaderLabel(LabelArt)
        End Get
    End Property

#Region "       Properties"

    <Category("Contoso")>
    Public Property LabelArt As enumLabelArt
        Get
            Return CType(GetValue(LabelArtProperty), enumLabelArt)
        End Get
        Set(value As enumLabelArt)
            _SetValue(LabelArtProperty, value, onChanged:=Sub()
                                                              ' onChanged handler can be null if not needed
                                                          End Sub)
        End Set
    End Property
    ''' <summary>
    ''' The default None matches no Case in SetCsStyle, so a label whose LabelArt was never set gets
    ''' its Style cleared to Nothing.
    ''' </summary>
    Public Shared Property LabelArtProperty = DependencyProperty.Register("LabelArt", GetType(enumLabelArt), GetType(CSLabel), New PropertyMetadata(enumLabelArt.None))


    <Category("Contoso")>
    <ConstructorArgument("CsLanguage")>
    Public Property CsLanguage As JalraTor.Language.Text
        Get
            Return CType(GetValue(CsLanguageProperty), JalraTor.Language.Text)
        End Get
        Set(value As JalraTor.Language.Text)
            ' The Content and ToolTip bindings are added only while each is still Nothing and the
            ' new Text object supplies non-blank text. An explicitly assigned Content or ToolTip
            ' therefore wins. The self-relative bindings follow CsLanguage itself, so a later
            ' replacement of CsLanguage is picked up without rebinding.
            _SetValue(CsLanguageProperty, value, onChanged:=Sub()

                                                                If Content Is Nothing AndAlso value IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(value.Text) Then
                                                                    Dim myBinding As New Binding("CsLanguage.Text") With {.RelativeSource = New RelativeSource(RelativeSourceMode.Self)}
                                                                    SetBinding(ContentControl.ContentProperty, myBinding)
                                                                End If

                                                                If ToolTip Is Nothing AndAlso value IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(value.TooltipText) Then
                                                                    Dim myBinding As New Binding("CsLanguage.TooltipText") With {.RelativeSource = New RelativeSource(RelativeSourceMode.Self)}
                                                                    SetBinding(ToolTipProperty, myBinding)
                                                                End If

                                                            End Sub)
        End Set
    End Property
    ''' <summary>
    ''' CsFunction.ChangedCsLanguage is registered as the change callback. Unlike the setter lambda,
    ''' it runs for every change, including XAML and binding assignments.
    ''' </summary>
    Public Shared ReadOnly CsLanguageProperty As DependencyProperty = DependencyProperty.Register("CsLanguage", GetType(JalraTor.Language.Text), GetType(CSLabel), New PropertyMetadata(Nothing, AddressOf CsFunction.ChangedCsLanguage))


    <Category("Contoso")>
    Public Property HeadlineActiv As Boolean
        Get
            Return CType(GetValue(HeadlineActivProperty), Boolean)
        End Get
        Set(value As Boolean)
            _SetValue(HeadlineActivProperty, value, onChanged:=Sub()
                                                                   ' onChanged handler can be null if not needed
                                                               End Sub)
        End Set
    End Property
    ''' <summary>
    ''' The default is False, so SetCsStyle picks the non-active headline styles until this is set.
    ''' </summary>
    Public Shared Property HeadlineActivProperty As DependencyProperty = DependencyProperty.Register("HeadlineActiv", GetType(Boolean), GetType(CSLabel), New PropertyMetadata(False))


    <Category("Contoso")>
    Public Property CaptionActiv As Boolean
        Get
            Return CType(GetValue(CaptionActivProperty), Boolean)
        End Get
        Set(value As Boolean)
            _SetValue(CaptionActivProperty, value, onChanged:=Sub()
                                                                  ' onChanged handler can be null if not needed
                                                              End Sub)
        End Set
    End Property


    ''' <summary>
    ''' The default is False. This flag only affects labels whose LabelArt is Caption.
    ''' </summary>
    Public Shared Property CaptionActivProperty As DependencyProperty = DependencyProperty.Register("CaptionActiv", GetType(Boolean), GetType(CSLabel), New PropertyMetadata(False))

#End Region

#Region "       Functions"

    ''' <summary>
    ''' Assigning local values here replaces any one-way binding that the CsLanguage setter put on
    ''' Content or ToolTip.
    ''' </summary>
    Public Sub SetLanguage(strTranslationNormal As String, strTranslationToolTipNormal As String)
        Content = strTranslationNormal
        ToolTip = strTranslationToolTipNormal
    End Sub

    ''' <summary>
    ''' Sets the Style of the CSLabel
    ''' </summary>
    Protected Sub SetCsStyle()

        Dim strRessource As String = Nothing

        ' Example: LabelArt = Headline with HeadlineActiv = True yields "Label_HeadlineActive". Id
        ' maps to the same pair of headline keys. Values with no Case leave the key Nothing.
        Select Case Me.LabelArt
            Case enumLabelArt.Caption
                If Me.CaptionActiv Then
                    strRessource = "Label_CaptionActive"
                Else
                    strRessource = "Label_CaptionNormal"
                End If

            Case enumLabelArt.ImportantCaption
                strRessource = "Label_CaptionImportant"

            Case enumLabelArt.Headline
                If Me.HeadlineActiv Then
                    strRessource = "Label_HeadlineActive"

                Else
                    strRessource = "Label_Headline"

                End If

            Case enumLabelArt.Headline_Highlighted
                If Me.HeadlineActiv Then
                    strRessource = "Label_HeadlineHighlightedActive"

                Else
                    strRessource = "Label_HeadlineHighlighted"

                End If

            Case enumLabelArt.Id
                If Me.HeadlineActiv Then
                    strRessource = "Label_HeadlineActive"

                Else
                    strRessource = "Label_Headline"

                End If

            Case enumLabelArt.Layer
                strRessource = "Label_Layer"

            Case enumLabelArt.LoginCaption
                strRessource = "Label_Login_Normal"

            Case enumLabelArt.ErrorHeadline
                strRessource = "Label_Error_Headline"

            Case enumLabelArt.ErrorCaption
                strRessource = "Label_Error_Normal"

            Case enumLabelArt.ErrorMsg
                strRessource = "Label_Error_Message"

            Case enumLabelArt.Click
                strRessource = "Label_Click"


            Case enumLabelArt.MessageBoxHeadline
                strRessource = "Label_MessageBox_Headline"

            Case enumLabelArt.MessageBoxMsg
                strRessource = "Label_MessageBox_Normal"

            ' Content is emptied so that only the styled line shows. Any text or binding
            ' previously on Content is discarded.
            Case enumLabelArt.Seperator
                strRessource = "SeperatorColor"

                Me.Content = ""

            Case enumLabelArt.FilterHeadliner
                strRessource = "Label_FilterSelection_Normal"


        End Select

        ' A blank key means no matching LabelArt, and the Style is reset to Nothing.
        If Not String.IsNullOrWhiteSpace(strRessource) Then

            '' STYLE LADEN
            Dim objStyle As Object = TryFindResource(strRessource)

            ' Resolution order: the element tree is tried first, then the running Application.
            ' Application.Current may be Nothing, for example in a designer, so the call is
            ' null-guarded.
            If objStyle Is Nothing Then
                objStyle = System.Windows.Application.Current?.TryFindResource(strRessource)

            End If

            ' As a last resort, the label styles are loaded into this control's own Resources and
            ' the lookup is retried. If it still fails, Style ends up Nothing.
            If objStyle Is Nothing Then
                Global.JalraTor.Controls.GroundControls.WPF.Style.mdlCSStyle.LabelStyle.LoadStyle(Resources)

                objStyle = TryFindResource(strRessource)
            End If

            Style = objStyle

        Else
            Style = Nothing

        End If

    End Sub


#End Region

End Class
