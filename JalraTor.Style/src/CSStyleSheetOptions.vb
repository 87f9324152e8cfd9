Option Explicit On
Option Strict On
Imports System.Drawing
Imports System.IO

Partial Public Class StyleSheetOptions



#Region "FilterSelection Icons (32x32 pixel)"

    ''' <summary>OrderFilter: RunningProcessing</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSOrderFilterRunningProcessing As Drawing.Image

    ''' <summary>[CS]Kennzeichen</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSPaymentCharacter As Drawing.Image

    ''' <summary>[CS]Zahlart</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSPaymentPractice As Drawing.Image

    ''' <summary>[CS]Druckstatus</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSPrintState As Drawing.Image

    ''' <summary>[CS]Artikeltyp</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSProductType As Drawing.Image

    ''' <summary>[CS]Maßnahme</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSProject As Drawing.Image

    ''' <summary>[CS]Erinnerungs-Sachbearbeiter</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSReminderAdministrator As Drawing.Image

    ''' <summary>[CS]Erinnerungs-Kennzeichen</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSReminderIdentifier As Drawing.Image

    ''' <summary>[CS]Anrede</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSSalutation As Drawing.Image

    ''' <summary>[CS]Saison</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSSaison As Drawing.Image

    ''' <summary>[CS]Staffelung</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSSelection As Drawing.Image

    ''' <summary>[CS]Shop-Dokument gesehen</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSShopDocumentSeen As Drawing.Image

    ''' <summary>[CS]Bundesland</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSState As Drawing.Image

    ''' <summary>[CS]Statistik-Key</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSStatisticCharacter As Drawing.Image

    ''' <summary>[CS]Tour</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSTour As Drawing.Image

    ''' <summary>[CS]Gewerk</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSTrade As Drawing.Image

    ''' <summary>[CS]Benutzer</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSUser As Drawing.Image

    ''' <summary>[CS]Jahr</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSYear As Drawing.Image

    ''' <summary>"StartsWith"</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSStartsWithString As Drawing.Image

    ''' <summary>[CS]Geschäftsstelle</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSShop As Drawing.Image

    ''' <summary>Complete-Filter</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSComplete As Drawing.Image

    ''' <summary>[CS]Belegart</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSTicketType As Drawing.Image

    ''' <summary>[CS]Kasse</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSCashRegister As Drawing.Image

    ''' <summary>[CS]Buchungsartentyp</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSArticleBookingType As Drawing.Image

    ''' <summary>[CS]Kostenstelle</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSCostCentre As Drawing.Image

    ''' <summary>[CS]County zu Postleitzahl</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSPostCodeCounties As Drawing.Image

    ''' <summary>[CS]Regierungsbezirk zu Postleitzahl</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSPostCodeGovernmentDistrict As Drawing.Image

    ''' <summary>[CS]Haupstatus</summary>
    <System.ComponentModel.Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSMainStatus As Drawing.Image

#End Region

#Region "Karten Icons (32x32 pixel)"

    ''' <summary>Start</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Start As Drawing.Image

    ''' <summary>Ende</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Finish As Drawing.Image

    ''' <summary>Geradeaus</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Forward As Drawing.Image

    ''' <summary>Links</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Left As Drawing.Image

    ''' <summary>Links-Schräg</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_SharpLeft As Drawing.Image

    ''' <summary>Rechts</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Right As Drawing.Image

    ''' <summary>Rechts-Schräg</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_SharpRight As Drawing.Image

    ''' <summary>Kreisverkehr</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Roundabout As Drawing.Image

    ''' <summary>Kehrtwende</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Uturn As Drawing.Image

    ''' <summary>01</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Point01 As Drawing.Image

    ''' <summary>02</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Point02 As Drawing.Image

    ''' <summary>03</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Point03 As Drawing.Image

    ''' <summary>04</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Point04 As Drawing.Image

    ''' <summary>05</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Point05 As Drawing.Image

    ''' <summary>Warnung</summary>
    <System.ComponentModel.Category("Map")>
    Public Property Map_Warning As Drawing.Image

#End Region

#Region "Restore Icons (16x16 pixel)"

    ''' <summary>Table</summary>
    <System.ComponentModel.Category("Restore")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Tabelle' aus.")>
    Public Property img_Restore_TreeViewGroup As Drawing.Image

    ''' <summary>Record</summary>
    <System.ComponentModel.Category("Restore")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Datensatz' aus.")>
    Public Property img_Restore_TreeViewEntry As Drawing.Image

    ''' <summary>Main-Record</summary>
    <System.ComponentModel.Category("Restore")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stamm-Datensatz' aus.")>
    Public Property img_Restore_TreeViewBase As Drawing.Image

    ''' <summary>Loading</summary>
    <System.ComponentModel.Category("Restore")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stamm-Datensatz' aus.")>
    Public Property img_Restore_TreeViewLoading As Drawing.Image

    ''' <summary>Selected</summary>
    <System.ComponentModel.Category("Restore")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stamm-Datensatz' aus.")>
    Public Property img_Restore_TreeViewSelected As Drawing.Image

#End Region

#Region "Authority Icons"

    ''' <summary>NoAuthority</summary>
    <System.ComponentModel.Category("Authority")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit einer beliebigen Größe für 'Keine Berechtigung' aus.")>
    Public Property img_AuthorityNone As Drawing.Image

#End Region

#Region "Tooltip"

    ''' <summary>
    ''' Tooltip anzeigen
    ''' </summary>
    <System.ComponentModel.Category("ToolTip")>
    <System.ComponentModel.Description("Bitte geben Sie an ob Tool-Tips angezeigt werden sollen.")>
    Public Property ToolTipShow As Boolean

#End Region


    ''' <summary>Load StyleSheet</summary>
    ''' <param name="StylePfad">Path of the StyleSheetFile as String</param>
    ''' <returns>New StyleSheetOptions instance with loaded file-value</returns>
    Public Shared Function Load(ByVal StylePfad As String) As StyleSheetOptions
        ' Load never lets an exception escape. A corrupt file, a type the binder rejects, a root
        ' object of the wrong type or an I/O error all end in the outer Catch, which returns a
        ' fresh StyleSheetOptions with every property at its default, so callers cannot tell a
        ' failed load from a missing file.
        Try
            ' A missing path is not an error here: the default style is returned and Load itself
            ' writes nothing to disk.
            If File.Exists(StylePfad) Then
                Dim rtn As StyleSheetOptions
                ' The read-only flag has to go because File.Open with only a FileMode asks for
                ' read and write access, which a read-only file refuses. The inner Try swallows a
                ' failure here so the read is still attempted, and if that read then fails the
                ' outer Catch supplies the default style.
                Try
                    Dim fi As New FileInfo(StylePfad)
                    If (fi.Attributes And FileAttributes.ReadOnly) <> 0 Then
                        ' Xor toggles the flag, and the check above guarantees it is set, so here
                        ' it always clears it. For example, ReadOnly Or Archive becomes Archive,
                        ' and other flags stay as they were.
                        fi.Attributes = fi.Attributes Xor FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try

                ' The binder must be assigned before Deserialize runs, since the formatter asks it
                ' about every type named in the stream. Without it, type names would be resolved
                ' without the allow list in StyleBinder.
                Dim b As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                b.Binder = New StyleBinder
                ' The Using block releases the handle even when Deserialize throws, so a failed
                ' load does not leave the file locked against a later Save.
                Using s As System.IO.Stream = File.Open(StylePfad, FileMode.Open)
                    ' The cast can still fail when the stream's root is another allowed type, for
                    ' example a file holding just a Bitmap. The InvalidCastException goes to the
                    ' outer Catch and the default style is returned.
                    rtn = DirectCast(b.Deserialize(s), StyleSheetOptions)
                    s.Close()
                End Using

                Return rtn
            Else
                Return New StyleSheetOptions
            End If
        Catch ex As Exception
            Return New StyleSheetOptions
        End Try
    End Function

    ''' <summary>Save StyleSheet</summary>
    ''' <param name="StylePath">Path to save file</param>
    ''' <param name="Style">Instance of StyleSheetOptions</param>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As StyleSheetOptions)
        ' Save catches nothing, unlike Load, so an exception from Delete, Create or Serialize
        ' reaches the caller. Because the old file is deleted first, a failure later on leaves no
        ' earlier style at this path. A following Load then reads whatever was written, falling
        ' back to the default style if it does not deserialize.
        If File.Exists(StylePath) Then
            File.Delete(StylePath)
        End If

        ' No binder is set here because it matters only when reading. The formatter writes the
        ' whole object graph reachable from Style, so every object its fields refer to, such as
        ' images and ImageStyle holders, goes into the file along with it.
        Dim b As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Using s As System.IO.Stream = File.Create(StylePath)
            b.Serialize(s, Style)
            s.Close()
        End Using
    End Sub

    ''' <summary>Allows only the types of a style sheet file when loading</summary>
    Private NotInheritable Class StyleBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' The types Save writes for the fields of StyleSheetOptions and its image holders. A new field of
        ''' another type needs its type added here, or files containing it load as the default style.
        ''' </summary>
        Private Shared ReadOnly AllowedTypes As Type() = {GetType(StyleSheetOptions), GetType(ImageStyle), GetType(ImageImportStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(Bitmap), GetType(Imaging.Metafile), GetType(Icon), GetType(Size)}

        ''' <summary>
        ''' The formatter calls this for each type name it meets in the stream, root type included,
        ''' and builds objects of the returned Type. The list of eleven types is searched front to
        ''' back: for typeName System.Drawing.Bitmap the loop stops at GetType(Bitmap) and returns
        ''' it.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            For Each allowedType As Type In AllowedTypes
                ' Only the full type name is compared. The assembly name in the file is ignored.
                If allowedType.FullName = typeName Then Return allowedType
            Next
            ' Throwing rather than returning Nothing is what blocks an unlisted type, because a
            ' SerializationBinder that returns Nothing lets the formatter resolve the name itself.
            ' The exception, with the rejected name as its message, stops the whole Deserialize
            ' call, and Load's outer Catch turns it into the default style.
            Throw New System.Runtime.Serialization.SerializationException(typeName)
        End Function
    End Class

End Class

#Region "Helper Classes"

#Region "ImageStyle (Enabled, Disabled, Clicked)"

''' <summary>
''' Groups the images for three states of one element. Serializable lets an instance be stored
''' inside a StyleSheetOptions graph written by Save, and StyleBinder lists the type so it loads
''' back. The ExpandableObjectConverter lets a property grid unfold it to edit Enabled, Disabled and
''' Clicked in place.
''' </summary>
<Serializable()>
<System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
Public Class ImageStyle

    ''' <summary>
    ''' Any of the three images may be Nothing, and nothing in this class fills one state from
    ''' another.
    ''' </summary>
    <System.ComponentModel.Category("Enabled")>
    <System.ComponentModel.Description("")>
    Public Property Enabled As Drawing.Image

    <System.ComponentModel.Category("Disabled")>
    <System.ComponentModel.Description("")>
    Public Property Disabled As Drawing.Image

    <System.ComponentModel.Category("Clicked")>
    <System.ComponentModel.Description("")>
    Public Property Clicked As Drawing.Image

End Class

#End Region

#Region "ImportImageStyle (Base, OK, Error, Skip)"

''' <summary>
''' Holds four images for the Base, OK, Error and Skip states. Serialization, binder listing and
''' property-grid expansion work as for ImageStyle.
''' </summary>
<Serializable()>
<System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
Public Class ImageImportStyle

    <System.ComponentModel.Category("Base")>
    <System.ComponentModel.Description("")>
    Public Property Base As Drawing.Image

    <System.ComponentModel.Category("OK")>
    <System.ComponentModel.Description("")>
    Public Property OK As Drawing.Image

    ''' <summary>
    ''' Error is a Visual Basic keyword, so the declaration must escape it in brackets. Member
    ''' access after a dot, as in style.Error, needs no brackets.
    ''' </summary>
    <System.ComponentModel.Category("Error")>
    <System.ComponentModel.Description("")>
    Public Property [Error] As Drawing.Image

    <System.ComponentModel.Category("Skip")>
    <System.ComponentModel.Description("")>
    Public Property Skip As Drawing.Image

End Class

#End Region

#Region "OverlayIconStyle"

''' <summary>
''' Describes how an overlay icon is drawn: a font and text color, plus a border color and four fill
''' colors for an ellipse. Like the image holders it is serializable and expandable in a property
''' grid, and it can also be copied through Clone.
''' </summary>
<Serializable()>
<System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))>
Public Class OverlayIconStyle
    Implements ICloneable

    ''' <summary>
    ''' A new instance starts with Font as Nothing and every Color as Color.Empty, since nothing in
    ''' this class assigns defaults.
    ''' </summary>
    <System.ComponentModel.Category("Font")>
    <System.ComponentModel.Description("")>
    Public Property Font As Font

    <System.ComponentModel.Category("ForeColor")>
    <System.ComponentModel.Description("")>
    Public Property ForeColor As Color

    <System.ComponentModel.Category("Kreis-Farbe")>
    <System.ComponentModel.Description("")>
    Public Property EllipseBorderColor As Color

    <System.ComponentModel.Category("Kreis-Füll-Farbe 1")>
    <System.ComponentModel.Description("")>
    Public Property EllipseFillColor1 As Color

    <System.ComponentModel.Category("Kreis-Füll-Farbe 2")>
    <System.ComponentModel.Description("")>
    Public Property EllipseFillColor2 As Color

    <System.ComponentModel.Category("Kreis-Füll-Farbe 3")>
    <System.ComponentModel.Description("")>
    Public Property EllipseFillColor3 As Color

    <System.ComponentModel.Category("Kreis-Füll-Farbe 4")>
    <System.ComponentModel.Description("")>
    Public Property EllipseFillColor4 As Color

    ''' <summary>
    ''' Builds a copy that shares no Font with the original: the Font is cloned, so disposing either
    ''' object's Font does not affect the other. A Nothing Font stays Nothing in the copy instead of
    ''' throwing. The result is typed Object, as ICloneable demands, so callers must cast it back to
    ''' OverlayIconStyle.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim objRet As New OverlayIconStyle
        If Me.Font IsNot Nothing Then objRet.Font = DirectCast(Me.Font.Clone, Font)
        ' Color is a structure, so each assignment copies the value, including Color.Empty, and no
        ' further cloning is needed.
        objRet.ForeColor = Me.ForeColor
        objRet.EllipseBorderColor = Me.EllipseBorderColor
        objRet.EllipseFillColor1 = Me.EllipseFillColor1
        objRet.EllipseFillColor2 = Me.EllipseFillColor2
        objRet.EllipseFillColor3 = Me.EllipseFillColor3
        objRet.EllipseFillColor4 = Me.EllipseFillColor4

        Return objRet
    End Function

End Class

#End Region

#End Region
