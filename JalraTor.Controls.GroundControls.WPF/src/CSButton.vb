' Defines styled WPF controls (a button, a check box, a combo box and a date picker) whose look is
' chosen by a kind enum plus some state properties. Each styled control sends every relevant
' property change through its SetCsStyle method. That method maps the current state to a style key
' string and hands the key, together with the control itself, to mdlCSStyle.GetStyle. Setters call
' SetCsStyle only when the new value differs from the stored one, so assigning the same value
' twice does not restyle. Kinds without a mapped case pass Nothing as the key.
Imports System.ComponentModel
Imports System.Windows.Controls
Imports System.Windows.Controls.Primitives
Imports System.Windows.Media.Animation
Imports JalraTor.Controls.GroundControls.WPF.Style
Imports JalraTor.Language

Public Class XXX_CSButton
  Inherits Button

  Private grdLabels As New Grid
  Private lblTitle As New Label
  Private lblOption As New Label

#Region " Properties "

  ''' <summary>
  ''' Art des Buttons
  ''' </summary>
  <Category("JalraTor")>
  Public Property ButtonArt() As enumButtonArt
    Get
      Return _ButtonArt
    End Get
    Set(value As enumButtonArt)
      ' Object.Equals compares the boxed enum values, so the restyle runs only on an actual
      ' change.
      If Not Equals(value, _ButtonArt) Then
        _ButtonArt = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  ''' <summary>
  ''' Starts as None, which no case in SetCsStyle maps, so a new button passes a Nothing key until a
  ''' kind is set.
  ''' </summary>
  Private _ButtonArt As enumButtonArt = enumButtonArt.None

  ''' <summary>
  ''' True ==> Button bleibt aktiv
  ''' </summary>
  <Category("JalraTor")>
  Public Property ButtonOptionActiveClick() As Boolean
    Get
      Return _ButtonOptionActiveClick
    End Get
    Set(value As Boolean)
      If Not Equals(value, _ButtonOptionActiveClick) Then
        _ButtonOptionActiveClick = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  Private _ButtonOptionActiveClick As Boolean = False

  ''' <summary>
  ''' True ==> Kennzeichnung von in Datenbank vorhandene Datensätze
  ''' </summary>
  <Category("JalraTor")>
  Public Property ExistingRecordsShow() As Boolean
    Get
      Return _ExistingRecordsShow
    End Get
    Set(value As Boolean)
      If Not Equals(value, _ExistingRecordsShow) Then
        _ExistingRecordsShow = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  Private _ExistingRecordsShow As Boolean = True

  ''' <summary>
  ''' Anzahl der in der Datenbank vorhandenen Datensätze
  ''' </summary>
  <Category("JalraTor")>
  Public Property ExistingRecords() As Int64
    Get
      Return _ExistingRecords
    End Get
    Set(value As Int64)
      If Not Equals(value, _ExistingRecords) Then
        _ExistingRecords = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  ''' <summary>
  ''' Only its sign matters to SetCsStyle: any count above zero selects the ExistRecords keys, and
  ''' zero or a negative count selects the NotExistRecords keys.
  ''' </summary>
  Private _ExistingRecords As Int64 = 0

  <Category("JalraTor")>
  Public Property CsLanguage As TextType = Nothing

  <Category("JalraTor")>
  Public Property LanguageAlternative As Boolean = False

#End Region

#Region " Sonstiges "

  Public Sub New()
    MyBase.New()
    ' The grid becomes the button's content; assigning Content elsewhere later would replace it.
    Me.Content = grdLabels
  End Sub

  ''' <summary>
  ''' Legt den CS-Style des Buttons fest
  ''' </summary>
  Protected Sub SetCsStyle()
    ' Stays Nothing for None or any unmapped kind and is passed on as it is.
    Dim strStyleKey As String = Nothing

    ' Example: ButtonArt Options, ButtonOptionActiveClick False and ExistingRecords 3 give
    ' Button_Options_NotActiv_ExistRecords; the same with ExistingRecords 0 gives
    ' Button_Options_NotActiv_NotExistRecords.
    Select Case _ButtonArt
      Case enumButtonArt.Options
        If ButtonOptionActiveClick Then
          strStyleKey = "Button_Options_Activ"
        Else
          If _ExistingRecords > 0 Then
            strStyleKey = "Button_Options_NotActiv_ExistRecords"
          Else
            strStyleKey = "Button_Options_NotActiv_NotExistRecords"
          End If
        End If
      Case enumButtonArt.SubOptions
        ' SubOptions checks SubOptionShowActive rather than ButtonOptionActiveClick, so each kind
        ' has its own active flag.
        If SubOptionShowActive Then
          strStyleKey = "Button_SubOptions_Activ"
        Else
          If _ExistingRecords > 0 Then
            strStyleKey = "Button_SubOptions_NotActiv_ExistRecords"
          Else
            strStyleKey = "Button_SubOptions_NotActiv_NotExistRecords"
          End If
        End If
      Case enumButtonArt.Functions
        ' Functions buttons get a single key whatever their active flags or record count.
        strStyleKey = "Button_Functions"
    End Select

    ' Runs on every state change; the control type and the instance are handed over together with
    ' the key.
    mdlCSStyle.GetStyle(Of XXX_CSButton)(strStyleKey, Me)

  End Sub

  ''' <summary>
  ''' None is -1, so Options, Functions and SubOptions take 0, 1 and 2.
  ''' </summary>
  Public Enum enumButtonArt
    None = -1
    Options
    Functions
    SubOptions
  End Enum

#End Region

#Region " Unter-Sub-Button (links oben gezeigt) "

  ''' <summary>
  ''' Active flag for SubOptions buttons; it feeds SetCsStyle the same way ButtonOptionActiveClick
  ''' does for Options.
  ''' </summary>
  <Category("JalraTor")>
  Public Property SubOptionShowActive() As Boolean
    Get
      Return _SubOptionShowActive
    End Get
    Set(value As Boolean)
      If Not Equals(value, _SubOptionShowActive) Then
        _SubOptionShowActive = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  Private _SubOptionShowActive As Boolean = False

#End Region

End Class

''' <summary>
''' Check box whose style key follows CheckBoxArt: Normal and Global map to their own keys, and None
''' passes Nothing.
''' </summary>
Public Class CSCheckBox
  Inherits CheckBox

#Region " Properties "

  ''' <summary>
  ''' Art des CheckBox
  ''' </summary>
  <Category("JalraTor")>
  Public Property CheckBoxArt() As enumCheckBoxArt
    Get
      Return _CheckBoxArt
    End Get
    Set(value As enumCheckBoxArt)
      If Not Equals(value, _CheckBoxArt) Then
        _CheckBoxArt = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  Private _CheckBoxArt As enumCheckBoxArt = enumCheckBoxArt.None

#End Region

#Region " Sonstiges "

  ''' <summary>
  ''' Legt den CS-Style der CheckBox fest
  ''' </summary>
  Protected Sub SetCsStyle()
    Dim strStyleKey As String = Nothing

    Select Case _CheckBoxArt
      Case enumCheckBoxArt.Normal
        strStyleKey = "Checkbox_Normal"
      Case enumCheckBoxArt.[Global]
        strStyleKey = "Checkbox_Global"
    End Select

    mdlCSStyle.GetStyle(Of CSCheckBox)(strStyleKey, Me)

  End Sub

  Public Enum enumCheckBoxArt
    ''' <summary>
    ''' Here None is 0, unlike in the button enum, so a default-initialized value equals None.
    ''' </summary>
    None
    Normal
    [Global]
  End Enum

#End Region

End Class

''' <summary>
''' Combo box with one mapped kind, Normal; SetCsStyle is Public here, so callers can reapply the
''' style directly.
''' </summary>
Public Class CSComboBox
  Inherits ComboBox

#Region " Properties "

  ''' <summary>
  ''' Art der ComboBox
  ''' </summary>
  <Category("JalraTor")>
  Public Property ComboBoxArt() As enumComboBoxArt
    Get
      Return _ComboBoxArt
    End Get
    Set(value As enumComboBoxArt)
      If Not Equals(value, _ComboBoxArt) Then
        _ComboBoxArt = value
        Me.SetCsStyle()
      End If
    End Set
  End Property
  Private _ComboBoxArt As enumComboBoxArt = enumComboBoxArt.None

#End Region

#Region " Sonstige "

  ''' <summary>
  ''' Richtet den ComboBoxStyle ein
  ''' </summary>
  Public Sub SetCsStyle()
    Dim strStyleKey As String = Nothing

    Select Case _ComboBoxArt
      Case enumComboBoxArt.Normal
        strStyleKey = "Combo_Normal"
    End Select

    mdlCSStyle.GetStyle(Of CSComboBox)(strStyleKey, Me)

  End Sub

  Public Enum enumComboBoxArt
    None
    Normal
  End Enum

#End Region

End Class

''' <summary>
''' Adds no members to DatePicker.
''' </summary>
Public Class CSDatePicker
  Inherits DatePicker
End Class
