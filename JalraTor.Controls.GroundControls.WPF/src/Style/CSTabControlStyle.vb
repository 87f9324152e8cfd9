Imports System.Drawing
Imports System.Windows
Imports System.Windows.Controls

Namespace Style

  ''' <summary>
  ''' Klasse für TabControl Style-Eigenschaften
  ''' </summary>
  <Serializable>
  Public Class CSTabControlStyle
    Inherits CSStyle

#Region " Klassen-Variablen "

    ''' <summary>
    ''' Key-Name der TabControl-Default-Ressource
    ''' </summary>
    Public Const ResourceKey_TabControl As String = "TabControl_Default"

#End Region

#Region " Konstruktor(en) "

    ''' <summary>
    ''' Initialisiert eine neue Instanz <see cref="CSTabControlStyle" />
    ''' </summary>
    Public Sub New()
      ' Defaults for a new style. Despite the names, the "Disabled" values are applied to
      ' unselected tabs and the "Enabled" values to the selected tab. See the IsSelected triggers
      ' in LoadStyle.
      Me.TabControl_DisabledCaptionBackgroundColor1 = Color.FromArgb(85, 89, 134)
      Me.TabControl_DisabledCaptionBackgroundColor2 = Color.FromArgb(221, 222, 231)
      Me.TabControl_DisabledForeColor = Color.White
      ' Each font gets its own instance, so Scale can replace one without touching the other.
      Me.TabControl_DisabledCaptionTextFont = New Font("Verdana",
                                                   8.0!,
                                                   System.Drawing.FontStyle.Regular,
                                                   GraphicsUnit.Point)
      Me.TabControl_EnabledForeColor = Color.FromArgb(85, 89, 134)
      Me.TabControl_EnabledCaptionBackgroundColor = Color.FromArgb(255, 205, 99)
      Me.TabControl_EnabledCaptionTextFont = New Font("Verdana",
                                                  8.0!,
                                                  System.Drawing.FontStyle.Regular,
                                                  GraphicsUnit.Point)
      Me.TabControl_TabBorderColor = Color.White
      Me.TabControl_TabPagesBackColor = Color.FromArgb(221, 222, 231)
    End Sub

#End Region

#Region " Propertys "

    ''' <summary>
    ''' Hiermit wählen Sie die Hintergrundfarbe der deaktiven Tab-Reiter aus (Farbverlauf von oben nach unten - Color1=Farbe oben).
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der deaktiven Tab-Reiter aus (Farbverlauf von oben nach unten - Color1=Farbe oben).")>
    Public Property TabControl_DisabledCaptionBackgroundColor1 As Color

    ''' <summary>
    ''' Hiermit wählen Sie die Hintergrundfarbe der deaktiven Tab-Reiter aus (Farbverlauf von oben nach unten - Color2=Farbe unten).
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der deaktiven Tab-Reiter aus (Farbverlauf von oben nach unten - Color2=Farbe unten).")>
    Public Property TabControl_DisabledCaptionBackgroundColor2 As Color

    ''' <summary>
    ''' Hiermit wählen Sie die Vordergrundfarbe (Textfarbe) der deaktiven Tab-Reiter aus.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Vordergrundfarbe (Textfarbe) der deaktiven Tab-Reiter aus.")>
    Public Property TabControl_DisabledForeColor As Color

    ''' <summary>
    ''' Hiermit wählen Sie die inaktive Reiter-Schriftfarbe.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die inaktive Reiter-Schriftfarbe.")>
    Public Property TabControl_DisabledCaptionTextFont As Font

    ''' <summary>
    ''' Hiermit wählen Sie die Vordergrundfarbe (Textfarbe) der aktiven Tab-Reiter aus.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Vordergrundfarbe (Textfarbe) der aktiven Tab-Reiter aus.")>
    Public Property TabControl_EnabledForeColor As Color

    ''' <summary>
    ''' Hiermit wählen Sie die Hintergrundfarbe der aktiven Tab-Reiter aus.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der aktiven Tab-Reiter aus.")>
    Public Property TabControl_EnabledCaptionBackgroundColor As Color

    ''' <summary>
    ''' Hiermit wählen Sie die aktive Reiter-Schriftfarbe.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die aktive Reiter-Schriftfarbe.")>
    Public Property TabControl_EnabledCaptionTextFont As Font

    ''' <summary>
    ''' Hiermit wählen Sie die Rahmenfarbe der Tab-Reiter aus.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Rahmenfarbe der Tab-Reiter aus.")>
    Public Property TabControl_TabBorderColor As Color

    ''' <summary>
    ''' Hiermit wählen Sie die Hintergrundfarbe der Reiter der Rahmen-Füllfarbe aus.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der Reiter der Rahmen-Füllfarbe aus.")>
    Public Property TabControl_TabPagesBackColor As Color

#End Region

#Region " Public Function(s) "

    ''' <summary>
    ''' Lädt den TabControl-Style in ein <see cref="ResourceDictionary" />
    ''' </summary>
    ''' <param name="Resources">Eine <see cref="ResourceDictionary" /></param>
    Public Overrides Sub LoadStyle(ByRef Resources As ResourceDictionary)
      ' A Nothing dictionary is ignored and nothing is added.
      If Resources IsNot Nothing Then
        Dim objBaseStyleItem As System.Windows.Style
        Dim objTabStyle As System.Windows.Style, objTabItemTemplate As ControlTemplate
        Dim objTabItemGrid As FrameworkElementFactory, objTabItemContentPresenter As FrameworkElementFactory
        Dim objTabItemTriggerDisabled As Trigger, objTabItemTriggerEnabled As Trigger
        Dim objTemplateSetter As Setter

        ' ControlTemplate: TabItem erzeugen
        objBaseStyleItem = New System.Windows.Style()
        ' --- Style: TabItem erzeugen
        objTabStyle = New System.Windows.Style(GetType(CSTabItem))
        ' The template setter is created first, but its Value is only assigned once the template
        ' and both triggers are complete.
        objTemplateSetter = New Setter With {.Property = Control.TemplateProperty}
        ' ------ "ControlTemplate" erzeugen
        objTabItemTemplate = New ControlTemplate(GetType(CSTabItem))
        ' --------- TabItemGrid erzeugen
        objTabItemGrid = New FrameworkElementFactory(GetType(Grid)) With {.Name = "HeaderItem"}
        ' --------- TabItemContentPresenter erzeugen
        objTabItemContentPresenter = New FrameworkElementFactory(GetType(ContentPresenter))
        objTabItemContentPresenter.SetValue(FrameworkElement.VerticalAlignmentProperty, VerticalAlignment.Center)
        objTabItemContentPresenter.SetValue(FrameworkElement.HorizontalAlignmentProperty, HorizontalAlignment.Center)
        ' ContentSource "Header" makes the presenter show the tab's Header, not its page content.
        objTabItemContentPresenter.SetValue(ContentPresenter.ContentSourceProperty, "Header")
        ' ---------- 10 links, 2 oben, 10 rechts, 2 unten
        objTabItemContentPresenter.SetValue(FrameworkElement.MarginProperty, New Thickness(10, 2, 10, 2))
        ' --------- TabItemContentPresenter dem TabItemGrid hinzufügen
        objTabItemGrid.AppendChild(objTabItemContentPresenter)
        ' ------ GridControlTemplate.VisualTree = TabItemGrid
        objTabItemTemplate.VisualTree = objTabItemGrid
        ' ------ Trigger objTabItemTriggerDisabled erzeugen
        objTabItemTriggerDisabled = New Trigger With {.Property = TabItem.IsSelectedProperty,
                                                      .Value = False
                                                               }
        ' This trigger fires when IsSelected is False. Both setters target the grid named
        ' "HeaderItem". The two colours form the top-to-bottom gradient described on the
        ' properties. Foreground is inherited, so setting it on the grid reaches the header text.
        With objTabItemTriggerDisabled.Setters
          ' --------- Trigger Hintegrund-Farbe setzen
          .Add(New Setter(Panel.BackgroundProperty, GetBrushByColor({Me.TabControl_DisabledCaptionBackgroundColor1, Me.TabControl_DisabledCaptionBackgroundColor2}), objTabItemGrid.Name))
          ' --------- Trigger Vordergrund-Farbe setzen
          .Add(New Setter(Control.ForegroundProperty, GetBrushByColor(Me.TabControl_DisabledForeColor), objTabItemGrid.Name))
        End With
        ' ------ Trigger objTabItemTriggerEnabled erzeugen
        objTabItemTriggerEnabled = New Trigger With {.Property = TabItem.IsSelectedProperty,
                                                     .Value = True
                                                              }
        With objTabItemTriggerEnabled.Setters
          ' --------- Trigger Hintegrund-Farbe setzen
          .Add(New Setter(Panel.BackgroundProperty, GetBrushByColor(Me.TabControl_EnabledCaptionBackgroundColor), objTabItemGrid.Name))
          ' --------- Trigger Vordergrund-Farbe setzen
          .Add(New Setter(Control.ForegroundProperty, GetBrushByColor(Me.TabControl_EnabledForeColor), objTabItemGrid.Name))
        End With
        ' ------ fertigen Trigger in ControlTemplate übernehmen
        objTabItemTemplate.Triggers.Add(objTabItemTriggerEnabled)
        ' The two triggers test IsSelected for True and for False, so exactly one applies at a
        ' time and their order has no effect.
        objTabItemTemplate.Triggers.Add(objTabItemTriggerDisabled)
        ' ------ ControlTemplate in TemplateSetter anzeigen
        objTemplateSetter.Value = objTabItemTemplate
        ' ------ TemplateSetter dem Style hinzufügen
        objTabStyle.Setters.Add(objTemplateSetter)
        ' --- Style objTabStyle dem objBaseStyleItem hinzufügen
        objBaseStyleItem.Resources.Add(GetType(CSTabItem), objTabStyle)
        ' BaseStyle der Ressource hinzufügen
        ' Control "Default" aufnehmen, was vom Namen abhängt
        Resources.Add(ResourceKey_TabControl, objBaseStyleItem)
      End If
    End Sub

    ''' <summary>
    ''' Only the two caption fonts are scaled. Colours do not depend on size.
    ''' </summary>
    Public Overrides Sub Scale(ScaleValue As Single)
      Me.TabControl_EnabledCaptionTextFont = ScaleFont(ScaleValue, Me.TabControl_EnabledCaptionTextFont)
      Me.TabControl_DisabledCaptionTextFont = ScaleFont(ScaleValue, Me.TabControl_DisabledCaptionTextFont)
    End Sub

#End Region

  End Class

End Namespace
