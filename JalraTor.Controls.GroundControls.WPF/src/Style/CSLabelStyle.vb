' Turns a set of editable label text styles into one implicit WPF Style for CSLabel controls and
' places it in a ResourceDictionary. Each TextStyle property becomes a group of setters through
' GetSetters, which hands the work to mdlCSStyle. Those setters go onto a MultiTrigger that tests
' CSLabel.LabelArtProperty and, for some label kinds, an active flag or the mouse-over state.
' LoadStyle is the entry point and forwards to _LoadStyle. _LoadStyle builds the style only when
' the dictionary has no entry under the CSLabel type yet. Scale works separately: it passes each
' non-null TextStyle property to mdlCSStyle.Scale with one shared factor.
#Region "Imports"

Imports JalraTor.Style
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
#End Region

Namespace Style


    ''' <summary>
    ''' Marked Serializable, so the runtime can serialize the backing fields of the auto-properties
    ''' below. The property initializers only give the values that a newly constructed instance
    ''' starts with.
    ''' </summary>
    <Serializable()>
    Public Class CSLabelStyle
        Inherits CSStyle(Of TextStyle)

#Region "Const"
        Public Const IsNewMode As Boolean = True
        ''' <summary>
        ''' Each key string is identical to the name of the property with the same suffix, for
        ''' example "Label_CaptionNormal" for Label_CaptionNormal. _LoadStyle itself stores its
        ''' result under the CSLabel type, not under any of these keys.
        ''' </summary>
        Public Const ResourceKey_Label_CaptionNormal As String = "Label_CaptionNormal"
        Public Const ResourceKey_Label_CaptionActive As String = "Label_CaptionActive"
        Public Const ResourceKey_Label_CaptionImportant As String = "Label_CaptionImportant"
        Public Const ResourceKey_Label_Headline As String = "Label_Headline"
        Public Const ResourceKey_Label_HeadlineActive As String = "Label_HeadlineActive"
        Public Const ResourceKey_Label_HeadlineHighlighted As String = "Label_HeadlineHighlighted"
        Public Const ResourceKey_Label_HeadlineHighlightedActive As String = "Label_HeadlineHighlightedActive"
        Public Const ResourceKey_Label_Info As String = "Label_Info"
        Public Const ResourceKey_Label_Layer As String = "Label_Layer"
        Public Const ResourceKey_Label_Click As String = "Label_Click"
        Public Const ResourceKey_Label_MessageBox_Headline As String = "Label_MessageBox_Headline"
        Public Const ResourceKey_Label_MessageBox_Normal As String = "Label_MessageBox_Normal"
        Public Const ResourceKey_Label_Error_Headline As String = "Label_Error_Headline"
        Public Const ResourceKey_Label_Error_Normal As String = "Label_Error_Normal"
        Public Const ResourceKey_Label_Error_Message As String = "Label_Error_Message"
        Public Const ResourceKey_Label_Login_Normal As String = "Label_Login_Normal"
        Public Const ResourceKey_Label_FilterSelection_Normal As String = "Label_FilterSelection_Normal"

        ''' <summary>
        ''' The key keeps the property's spelling, "SeperatorColor", so it matches the
        ''' SeperatorColor property name character for character.
        ''' </summary>
        Public Const ResourceKey_SeperatorColor As String = "SeperatorColor"

#End Region

#Region "CaptionOnly"

        ''' <summary>
        ''' Used by the Caption trigger when CaptionActiv is False. A System.Drawing.Font built
        ''' without a unit measures its size in points, so 6.75 here is the same unit as the
        ''' explicit GraphicsUnit.Point used by later initializers.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
        Public Property Label_CaptionNormal As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 6.75),
            .BackColor = Drawing.Color.Transparent,
            .ForeColor = Drawing.Color.FromArgb(71, 71, 81)
        }

        ''' <summary>
        ''' Applied when LabelArt is Caption and CaptionActiv is True. It differs from
        ''' Label_CaptionNormal only in its fore color.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Aktiv aus.")>
        Public Property Label_CaptionActive As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 6.75),
            .BackColor = Drawing.Color.Transparent,
            .ForeColor = Drawing.Color.FromArgb(211, 109, 0)
        }

        ''' <summary>
        ''' The ImportantCaption trigger tests LabelArt alone, so this style applies whatever
        ''' CaptionActiv holds.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Wichtig aus.")>
        Public Property Label_CaptionImportant As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8),
            .BackColor = Drawing.Color.Transparent,
            .ForeColor = Drawing.Color.LightCoral
        }


        ''' <summary>
        ''' Shared by two label kinds, Headline and Id, whenever HeadlineActiv is False. A change
        ''' here restyles both kinds.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift aus.")>
        Public Property Label_Headline As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8),
            .BackColor = Drawing.Color.FromArgb(221, 222, 231),
            .ForeColor = Drawing.Color.FromArgb(85, 89, 134)
        }
        ''' <summary>
        ''' Shared by Headline and Id whenever HeadlineActiv is True. Only the back color differs
        ''' from Label_Headline.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift für aktive Anzeigen aus.")>
        Public Property Label_HeadlineActive As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8),
            .BackColor = Drawing.Color.FromArgb(255, 205, 99),
            .ForeColor = Drawing.Color.FromArgb(85, 89, 134)
        }

        ''' <summary>
        ''' Applied to Headline_Highlighted labels when HeadlineActiv is False. It is the bold
        ''' counterpart of Label_Headline with a darker back color.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift aus.")>
        Public Property Label_HeadlineHighlighted As TextStyle = New TextStyle With {
           .Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold),
           .BackColor = Drawing.Color.FromArgb(167, 169, 188),
           .ForeColor = Drawing.Color.FromArgb(85, 89, 134)
       }
        ''' <summary>
        ''' Applied to Headline_Highlighted labels when HeadlineActiv is True.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift für aktive Anzeigen aus.")>
        Public Property Label_HeadlineHighlightedActive As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold),
            .BackColor = Drawing.Color.FromArgb(251, 132, 5),
            .ForeColor = Drawing.Color.FromArgb(85, 89, 134)
        }

        ''' <summary>
        ''' Starts with the same font and colors as Label_Layer. Each initializer creates its own
        ''' TextStyle instance, though, so editing one of the two leaves the other unchanged.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Info aus.")>
        Public Property Label_Info As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
            .BackColor = Drawing.Color.FromArgb(221, 222, 231),
            .ForeColor = Drawing.Color.FromArgb(255, 192, 128)
        }

        ''' <summary>
        ''' Applied by the trigger for LabelArt Layer, which tests no other property.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Ebene-Anzeige aus.")>
        Public Property Label_Layer As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
            .BackColor = Drawing.Color.FromArgb(221, 222, 231),
            .ForeColor = Drawing.Color.FromArgb(255, 192, 128)
        }
        ''' <summary>
        ''' Applied to Click labels. While the mouse is over such a label, a later trigger replaces
        ''' its Foreground with Label_Click_MouseOverForeColor.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Click-Labels aus.")>
        Public Property Label_Click As TextStyle = New TextStyle With {
           .Font = New Drawing.Font("Verdana", 6.75!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
           .BackColor = Drawing.Color.Transparent,
           .ForeColor = Drawing.Color.Chocolate
        }

        ''' <summary>
        ''' A plain color rather than a TextStyle. _LoadStyle turns it into a brush with
        ''' mdlCSStyle.GetBrushByColor, and it changes only Foreground. Scale does not pass it on,
        ''' since Scale only handles TextStyle properties.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie die Schriftfarbe für MouseOver der Beschriftungsfelder für Kategorie: Click-Labels aus.")>
        Public Property Label_Click_MouseOverForeColor As Drawing.Color = Drawing.Color.OrangeRed

        ''' <summary>
        ''' Applied to labels whose LabelArt is MessageBoxHeadline. Its initial values match
        ''' Label_Error_Headline, but it is a separate instance.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Messagebox: Überschrift aus.")>
        Public Property Label_MessageBox_Headline As TextStyle = New TextStyle With {
           .Font = New Drawing.Font("Verdana", 9, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
           .BackColor = Drawing.Color.Maroon,
           .ForeColor = Drawing.Color.MistyRose
       }

        ''' <summary>
        ''' Applied to labels whose LabelArt is MessageBoxMsg.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Messagebox: Beschriftung Normal aus.")>
        Public Property Label_MessageBox_Normal As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
           .BackColor = Drawing.Color.Transparent,
           .ForeColor = Drawing.Color.Maroon
        }

        ''' <summary>
        ''' Applied to labels whose LabelArt is ErrorHeadline.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Error: Überschrift aus.")>
        Public Property Label_Error_Headline As TextStyle = New TextStyle With {
          .Font = New Drawing.Font("Verdana", 9, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
          .BackColor = Drawing.Color.Maroon,
          .ForeColor = Drawing.Color.MistyRose
      }


        ''' <summary>
        ''' Applied to labels whose LabelArt is ErrorCaption, not ErrorMsg. ErrorMsg takes
        ''' Label_Error_Message instead.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Error: Beschriftung Normal aus.")>
        Public Property Label_Error_Normal As TextStyle = New TextStyle With {
          .Font = New Drawing.Font("Verdana", 8),
          .BackColor = Drawing.Color.Transparent,
          .ForeColor = Drawing.Color.Maroon
      }

        ''' <summary>
        ''' Applied to labels whose LabelArt is ErrorMsg. It is the bold form of Label_Error_Normal.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Error: Beschriftung der Nachricht aus.")>
        Public Property Label_Error_Message As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
           .BackColor = Drawing.Color.Transparent,
           .ForeColor = Drawing.Color.Maroon
        }

        ''' <summary>
        ''' Applied to labels whose LabelArt is LoginCaption.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Login: Beschriftung Normal aus.")>
        Public Property Label_Login_Normal As TextStyle = New TextStyle With {
           .Font = New Drawing.Font("Verdana", 6.75!),
            .BackColor = Drawing.Color.Transparent,
            .ForeColor = Drawing.Color.FromArgb(85, 89, 134)
       }

        ''' <summary>
        ''' Applied to labels whose LabelArt is FilterHeadliner. It inverts the usual scheme: white
        ''' text on the color that the headlines use as their fore color.
        ''' </summary>
        <Category("Label"), Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Messagebox: Beschriftung Normal aus.")>
        Public Property Label_FilterSelection_Normal As TextStyle = New TextStyle With {
            .Font = New Drawing.Font("Verdana", 8, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point),
           .BackColor = Drawing.Color.FromArgb(85, 89, 134),
           .ForeColor = Drawing.Color.White
       }


        ''' <summary>
        ''' _LoadStyle uses this single color as both the back color and the fore color of the
        ''' Seperator trigger. Because it is a Color and not a TextStyle, Scale does not touch it.
        ''' </summary>
        <Category("Seperator"), Description("Hiermit wählen Sie die Hintergrundfarbe eines optischen Trenners aus.")>
        Public Property SeperatorColor As Drawing.Color = Drawing.Color.FromArgb(85, 89, 134)

#End Region

#Region "Methods"

        ''' <summary>
        ''' Builds the implicit CSLabel style from the current property values and adds it to
        ''' Resources. The dictionary is changed in place; the ByRef parameter is never reassigned.
        ''' Property values are read only at the moment the style is built. A call that returns
        ''' early at the guard below does not pick up later edits to the properties.
        ''' </summary>
        Public Sub _LoadStyle(ByRef Resources As ResourceDictionary)
            ' _LoadStyle is public, so it checks for Nothing itself even though LoadStyle checks
            ' before calling it.
            If Resources Is Nothing Then : Exit Sub : End If
            ' A ResourceDictionary throws on Add with a key it already holds. Returning here lets
            ' repeated calls run without error and leaves the first style in place.
            If Resources.Contains(GetType(CSLabel)) Then : Exit Sub : End If

            ' A Style with TargetType CSLabel, stored under the type object as its key, is how WPF
            ' finds an implicit style. It then applies to each CSLabel in scope that does not set
            ' its own Style.
            Dim ImplicitStyle As System.Windows.Style = New System.Windows.Style(GetType(CSLabel))
            '--> Trigger um Captions darzustellen
            Dim TRMultiCaptionActive As MultiTrigger = New MultiTrigger
            ' The two Caption triggers ask for CaptionActiv True and False, so at most one of them
            ' matches. Example: LabelArt = Caption and CaptionActiv = False matches only
            ' TRMultiCaption, which gives the Label_CaptionNormal fore color.
            TRMultiCaptionActive.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Caption})
            TRMultiCaptionActive.Conditions.Add(New Condition With {.Property = CSLabel.CaptionActivProperty, .Value = True})

            ' The setters come from GetSetters(Label_CaptionActive) and are attached to this
            ' trigger only. They take effect only while both conditions hold.
            For Each Setter In GetSetters(Label_CaptionActive) : TRMultiCaptionActive.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiCaptionActive)

            Dim TRMultiCaption As MultiTrigger = New MultiTrigger
            TRMultiCaption.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Caption})
            TRMultiCaption.Conditions.Add(New Condition With {.Property = CSLabel.CaptionActivProperty, .Value = False})
            For Each Setter In GetSetters(Label_CaptionNormal) : TRMultiCaption.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiCaption)

            Dim TRMultiImportantCaption As MultiTrigger = New MultiTrigger
            ' This MultiTrigger has a single condition, so it behaves like a plain property
            ' trigger on LabelArt.
            TRMultiImportantCaption.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.ImportantCaption})
            For Each Setter In GetSetters(Label_CaptionImportant) : TRMultiImportantCaption.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiImportantCaption)

            '--> Trigger um Headline darzustellen
            Dim TRMultiHeadlineActive As MultiTrigger = New MultiTrigger
            ' The headline triggers read HeadlineActivProperty, not CaptionActivProperty. A
            ' Headline label therefore ignores CaptionActiv.
            TRMultiHeadlineActive.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Headline})
            TRMultiHeadlineActive.Conditions.Add(New Condition With {.Property = CSLabel.HeadlineActivProperty, .Value = True})

            For Each Setter In GetSetters(Label_HeadlineActive) : TRMultiHeadlineActive.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiHeadlineActive)

            Dim TRMultiHeadline As MultiTrigger = New MultiTrigger
            TRMultiHeadline.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Headline})
            TRMultiHeadline.Conditions.Add(New Condition With {.Property = CSLabel.HeadlineActivProperty, .Value = False})
            For Each Setter In GetSetters(Label_Headline) : TRMultiHeadline.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiHeadline)

            Dim TRMultiIDActive As MultiTrigger = New MultiTrigger
            ' The Id kind borrows the headline styles and the HeadlineActiv flag. An Id label with
            ' HeadlineActiv = True looks the same as an active Headline label.
            TRMultiIDActive.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Id})
            TRMultiIDActive.Conditions.Add(New Condition With {.Property = CSLabel.HeadlineActivProperty, .Value = True})

            For Each Setter In GetSetters(Label_HeadlineActive) : TRMultiIDActive.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiIDActive)

            Dim TRMultiID As MultiTrigger = New MultiTrigger
            TRMultiID.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Id})
            TRMultiID.Conditions.Add(New Condition With {.Property = CSLabel.HeadlineActivProperty, .Value = False})
            For Each Setter In GetSetters(Label_Headline) : TRMultiID.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiID)


            '--> Trigger um Headline darzustellen
            Dim TRMultiHeadlineHighlightActive As MultiTrigger = New MultiTrigger
            ' The same active/normal pair as above, but for Headline_Highlighted with the bold
            ' highlighted styles. As before, HeadlineActiv True and False pick exactly one of the
            ' two.
            TRMultiHeadlineHighlightActive.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Headline_Highlighted})
            TRMultiHeadlineHighlightActive.Conditions.Add(New Condition With {.Property = CSLabel.HeadlineActivProperty, .Value = True})

            For Each Setter In GetSetters(Label_HeadlineHighlightedActive) : TRMultiHeadlineHighlightActive.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiHeadlineHighlightActive)

            Dim TRMultiHeadlineHighlight As MultiTrigger = New MultiTrigger
            TRMultiHeadlineHighlight.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Headline_Highlighted})
            TRMultiHeadlineHighlight.Conditions.Add(New Condition With {.Property = CSLabel.HeadlineActivProperty, .Value = False})
            For Each Setter In GetSetters(Label_HeadlineHighlighted) : TRMultiHeadlineHighlight.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiHeadlineHighlight)

            '--> Trigger um Layer darzustellen
            Dim TRMultiLayer As MultiTrigger = New MultiTrigger
            TRMultiLayer.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Layer})
            For Each Setter In GetSetters(Label_Layer) : TRMultiLayer.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiLayer)

            '--> Trigger um Caption bei Messagebox / ToolTipp darzustellen 
            Dim TRMessageboxCaption As MultiTrigger = New MultiTrigger
            ' Message box labels have one trigger per kind and no active flag. MessageBoxHeadline
            ' takes the Maroon/MistyRose headline style, and MessageBoxMsg takes
            ' Label_MessageBox_Normal.
            TRMessageboxCaption.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.MessageBoxHeadline})
            For Each Setter In GetSetters(Label_MessageBox_Headline) : TRMessageboxCaption.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMessageboxCaption)
            Dim TRMessageboxMsg As MultiTrigger = New MultiTrigger
            TRMessageboxMsg.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.MessageBoxMsg})
            For Each Setter In GetSetters(Label_MessageBox_Normal) : TRMessageboxMsg.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMessageboxMsg)

            '--> Trigger um Errorformular darzustellen
            Dim TRMultiErrorHeadline As MultiTrigger = New MultiTrigger
            ' Error labels come in three kinds, each with its own style: ErrorHeadline, ErrorMsg
            ' and ErrorCaption.
            TRMultiErrorHeadline.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.ErrorHeadline})
            For Each Setter In GetSetters(Label_Error_Headline) : TRMultiErrorHeadline.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiErrorHeadline)

            Dim TRMultiErrorMsg As MultiTrigger = New MultiTrigger
            TRMultiErrorMsg.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.ErrorMsg})
            For Each Setter In GetSetters(Label_Error_Message) : TRMultiErrorMsg.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiErrorMsg)

            Dim TRMultiErrorCaption As MultiTrigger = New MultiTrigger
            ' ErrorCaption maps to Label_Error_Normal, not to a property named after the caption.
            TRMultiErrorCaption.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.ErrorCaption})
            For Each Setter In GetSetters(Label_Error_Normal) : TRMultiErrorCaption.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiErrorCaption)

            '--> Trigger Login
            Dim TRMultiLogin As MultiTrigger = New MultiTrigger
            TRMultiLogin.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.LoginCaption})
            For Each Setter In GetSetters(Label_Login_Normal) : TRMultiLogin.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiLogin)

            '--> Filter-Überschriften
            Dim TRMultiFilterHeadline As MultiTrigger = New MultiTrigger
            TRMultiFilterHeadline.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.FilterHeadliner})
            For Each Setter In GetSetters(Label_FilterSelection_Normal) : TRMultiFilterHeadline.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiFilterHeadline)

            '--> Trigger um optischen Trenner
            Dim TRMultiSeperator As MultiTrigger = New MultiTrigger
            TRMultiSeperator.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Seperator})
            ' Builds a new TextStyle on each call, with SeperatorColor as both back and fore
            ' color, so any text inside the separator label is drawn in its background color. Font
            ' is not set on this TextStyle.
            For Each Setter In GetSetters(New TextStyle With {.BackColor = SeperatorColor, .ForeColor = SeperatorColor}) : TRMultiSeperator.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiSeperator)

            '--> Trigger um Klickbare Beschriftungen darzustellen
            Dim TRMultiClick As MultiTrigger = New MultiTrigger
            ' The Click trigger has to come before TRMultiMouseOver in the Triggers collection,
            ' for the reason given at the next trigger.
            TRMultiClick.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Click})
            For Each Setter In GetSetters(Label_Click) : TRMultiClick.Setters.Add(Setter) : Next
            ImplicitStyle.Triggers.Add(TRMultiClick)

            '--> MouseOver-Filter
            Dim TRMultiMouseOver As MultiTrigger = New MultiTrigger
            ' A hovered Click label matches both this trigger and TRMultiClick. When two active
            ' triggers set the same property, WPF keeps the value from the one later in the
            ' collection. That order lets the hover color override any Foreground that the
            ' Label_Click setters apply.
            TRMultiMouseOver.Conditions.Add(New Condition With {.Property = CSLabel.LabelArtProperty, .Value = enumLabelArt.Click})
            TRMultiMouseOver.Conditions.Add(New Condition With {.Property = CSLabel.IsMouseOverProperty, .Value = True})
            ' Only Foreground changes on hover. The font and back color stay as the Click trigger
            ' set them.
            TRMultiMouseOver.Setters.Add(New Setter(CSLabel.ForegroundProperty, mdlCSStyle.GetBrushByColor(Label_Click_MouseOverForeColor)))
            ImplicitStyle.Triggers.Add(TRMultiMouseOver)

            ' This line runs only when the guard at the top found no entry under the CSLabel type,
            ' so Add cannot hit an existing key.
            Resources.Add(GetType(CSLabel), ImplicitStyle)

        End Sub

        'Zum Laden des Styles muss einfach _LoadStyle aufgerufen werden
        Public Overrides Sub LoadStyle(ByRef Resources As System.Windows.ResourceDictionary)
            ' Nothing is ignored here, so a missing dictionary simply leaves no style loaded.
            If Resources IsNot Nothing Then
                _LoadStyle(Resources)
            End If
        End Sub

        ''' <summary>
        ''' _LoadStyle calls this override for every TextStyle, so all of its triggers get their
        ''' setters from mdlCSStyle.GetSetters.
        ''' </summary>
        Protected Overrides Function GetSetters(Style As TextStyle) As System.Collections.Generic.IEnumerable(Of Windows.Setter)
            Return mdlCSStyle.GetSetters(Style)
        End Function

        ''' <summary>
        ''' Passes each TextStyle property that is not Nothing to mdlCSStyle.Scale with the same
        ''' ScaleValue. Properties that were set to Nothing are skipped rather than passed on. The
        ''' two Color properties are not part of this list.
        ''' </summary>
        Public Overrides Sub Scale(ScaleValue As Single)
            ' The caption styles come first; every line follows the same pattern of a null check,
            ' then mdlCSStyle.Scale on that property.
            If Label_CaptionNormal IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_CaptionNormal) : End If
            If Label_CaptionActive IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_CaptionActive) : End If
            If Label_CaptionImportant IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_CaptionImportant) : End If

            ' The four headline styles that the Headline, Id and Headline_Highlighted triggers
            ' draw on.
            If Label_Headline IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Headline) : End If
            If Label_HeadlineActive IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_HeadlineActive) : End If
            If Label_HeadlineHighlighted IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_HeadlineHighlighted) : End If
            If Label_HeadlineHighlightedActive IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_HeadlineHighlightedActive) : End If

            ' Label_Info and Label_Layer are scaled separately, because they are distinct
            ' instances even though they start out equal.
            If Label_Info IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Info) : End If
            If Label_Layer IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Layer) : End If

            ' Message box, error, login and filter styles follow. Label_Click, whose hover color
            ' is a plain Color, comes last.
            If Label_MessageBox_Headline IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_MessageBox_Headline) : End If
            If Label_MessageBox_Normal IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_MessageBox_Normal) : End If
            If Label_Error_Headline IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Error_Headline) : End If
            If Label_Error_Normal IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Error_Normal) : End If
            If Label_Error_Message IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Error_Message) : End If
            If Label_Login_Normal IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Login_Normal) : End If
            If Label_FilterSelection_Normal IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_FilterSelection_Normal) : End If
            If Label_Click IsNot Nothing Then : mdlCSStyle.Scale(ScaleValue, Label_Click) : End If
        End Sub

#End Region

    End Class

End Namespace
