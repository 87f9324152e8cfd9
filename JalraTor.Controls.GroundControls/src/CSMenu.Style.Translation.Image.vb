Imports JalraTor.Styles.GroundControlStyles

Imports JalraTor.Languages

Partial Public Class CSMenu

    Inherits ToolStripMenuItem

#Region "Dim"

#End Region

#Region "Style"

    ''' <summary>
    ''' The background is picked from Enabled at the time of the call; later enable changes are
    ''' handled by Me_EnabledChanged.
    ''' </summary>
    Public Sub SetCsStyle()

        ' Only MAIN and NORMAL are styled, so any other MenuArt value leaves the colours and font
        ' unchanged. The MenuArt setter only stores _MenuArt. An item built with MenuArt = MAIN
        ' therefore keeps the NORMAL style applied in the constructor until SetCsStyle runs again
        ' or Enabled changes.
        Select Case _MenuArt

            Case MenuArt_Enum.MAIN

                ForeColor = CSGroundControlStyles.MenuStyle.menu_Main_ForeColor
                Font = CSGroundControlStyles.MenuStyle.menu_Main_Font
                If Enabled Then
                    BackColor = CSGroundControlStyles.MenuStyle.menu_Main_BackColor
                Else
                    BackColor = CSGroundControlStyles.MenuStyle.menu_Main_InactivBackColor
                End If

            Case MenuArt_Enum.NORMAL

                ForeColor = CSGroundControlStyles.MenuStyle.menu_ForeColor
                Font = CSGroundControlStyles.MenuStyle.menu_Font
                If Enabled Then
                    BackColor = CSGroundControlStyles.MenuStyle.menu_BackColor
                Else
                    BackColor = CSGroundControlStyles.MenuStyle.menu_InactivBackColor
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Re-enabling reapplies colour and font as well as background, so the entry returns to its
    ''' full style even if SetCsStyle never ran.
    ''' </summary>
    Private Sub Me_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged

        ' Enabling and disabling both read _MenuArt at the time of the change, so they follow the
        ' current MenuArt even if it was set after construction.
        If Enabled Then

            Select Case _MenuArt

                Case MenuArt_Enum.MAIN

                    BackColor = CSGroundControlStyles.MenuStyle.menu_Main_BackColor
                    ForeColor = CSGroundControlStyles.MenuStyle.menu_Main_ForeColor
                    Font = CSGroundControlStyles.MenuStyle.menu_Main_Font

                Case MenuArt_Enum.NORMAL

                    BackColor = CSGroundControlStyles.MenuStyle.menu_BackColor
                    ForeColor = CSGroundControlStyles.MenuStyle.menu_ForeColor
                    Font = CSGroundControlStyles.MenuStyle.menu_Font

            End Select

        Else

            ' Disabling swaps only the background to the inactive colour; fore colour and font
            ' keep whatever was last set.
            Select Case _MenuArt

                Case MenuArt_Enum.MAIN
                    BackColor = CSGroundControlStyles.MenuStyle.menu_Main_InactivBackColor
                Case MenuArt_Enum.NORMAL
                    BackColor = CSGroundControlStyles.MenuStyle.menu_InactivBackColor
            End Select

        End If

    End Sub

#End Region

#Region "Translation"

    ''' <summary>
    ''' Because every type goes through Case Else, one reflection lookup serves all entries. For
    ''' example, Report_Main looks up the property mnu_Report_Main, and the name is matched
    ''' case-insensitively.
    ''' </summary>
    Public Shared Function GetMenuItemTitle(MenuType As MenuItemType_Enum) As String

        ' The result stays an empty string when no matching property exists, when no language is
        ' loaded, or when the value has an unsupported type.
        Dim Result As String = String.Empty

        Select Case MenuType

            Case Else
                ' The caption is the language's mnu_<entry> where the language has one.
                Dim Caption As Reflection.PropertyInfo = GetType(JalraTor.Language.LanguageOptions).GetProperty("mnu_" & MenuType.ToString(), Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                ' Both checks are needed because GetValue reads an instance property and so needs
                ' the loaded language object.
                If Caption IsNot Nothing AndAlso JalraTor.Language.CSLanguageInit.CSlanguage IsNot Nothing Then
                    Dim Value As Object = Caption.GetValue(JalraTor.Language.CSLanguageInit.CSlanguage, Nothing)
                    ' Only Menu, Text or String values give a caption. A Nothing value or any
                    ' other type leaves the empty string.
                    If TypeOf Value Is JalraTor.Language.Menu Then
                        Result = DirectCast(Value, JalraTor.Language.Menu).Text
                    ElseIf TypeOf Value Is JalraTor.Language.Text Then
                        Result = DirectCast(Value, JalraTor.Language.Text).Text
                    ElseIf TypeOf Value Is String Then
                        Result = DirectCast(Value, String)
                    End If
                End If
        End Select

        Return Result

    End Function

#End Region

#Region "Image"

    ''' <summary>
    ''' Icons use the same lookup as GetMenuItemTitle, with the prefix img_menu_. For example,
    ''' Newsletter_Main reads img_menu_Newsletter_Main. GetCSMenuItemByClsMenuItem sets no image
    ''' when this returns Nothing.
    ''' </summary>
    Public Shared Function GetMenuItemIcon(MenuType As MenuItemType_Enum) As Byte()

        Dim Result As Byte() = Nothing

        Select Case MenuType

            Case Else
                ' The icon is the style's img_menu_<entry> where the style has one, as PNG.
                Dim Icon As Reflection.PropertyInfo = GetType(JalraTor.Style.StyleSheetOptions).GetProperty("img_menu_" & MenuType.ToString(), Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                ' The loaded style object must exist, because the property is read from that
                ' instance.
                If Icon IsNot Nothing AndAlso JalraTor.Style.StyleSheetOptions.CSStyle IsNot Nothing Then
                    ' TryCast turns a value that is not an Image into Nothing, so such a property
                    ' is treated like a missing icon.
                    Dim Picture As Image = TryCast(Icon.GetValue(JalraTor.Style.StyleSheetOptions.CSStyle, Nothing), Image)
                    If Picture IsNot Nothing Then
                        Using Stream As New IO.MemoryStream
                            ' Re-encoding as PNG produces bytes that the caller turns back into a
                            ' new Image with Image.FromStream.
                            Picture.Save(Stream, Imaging.ImageFormat.Png)
                            ' ToArray is called inside the Using block, before the stream is
                            ' disposed.
                            Result = Stream.ToArray()
                        End Using
                    End If
                End If
        End Select

        ' Nothing is returned whenever the property, the style instance or the image is missing.
        Return Result

    End Function

#End Region

End Class
