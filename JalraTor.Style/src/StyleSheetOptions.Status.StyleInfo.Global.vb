' Holds the settings a style sheet supplies: menu pictures, status lights in three sizes, news
' pictures, communication-channel and goods-receipt icons, global and progress colors, layout
' graphics, and the style's name, description, author and version. Each setting is a public
' read/write property backed by its own private field, and nothing happens between them: the
' getter returns the field and the setter overwrites it. The System.ComponentModel Category and
' Description attributes group and label the properties when the object is shown in a property
' editor such as a PropertyGrid. No member reads another, so properties can be set in any order.
Imports System.Math
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Partial Public Class StyleSheetOptions


    ''' <summary>
    ''' Category "Menu" groups this property with the six image properties that follow under one
    ''' heading in a property grid. The Description string is the help text the grid shows for the
    ''' selected entry, here asking for a 16x16 picture.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'mit CS E-Rg.-Viewer öffnen' aus.")> _
Public Property img_menu_open_ebill() As System.Drawing.Image
        Get
            ' Returns the stored reference unchanged. It is Nothing until an image has been
            ' assigned, so code that draws this menu entry has to cope with a missing picture.
            Return _img_menu_open_ebill
        End Get
        Set(ByVal value As System.Drawing.Image)
            ' Stores whatever reference arrives, including Nothing, without checking its size or
            ' format. The 16x16 in the description is only guidance for the user. The image being
            ' replaced is not disposed here, so its lifetime stays with whoever created it.
            _img_menu_open_ebill = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for img_menu_open_ebill. An Image field starts as Nothing.
    ''' </summary>
    Private _img_menu_open_ebill As System.Drawing.Image

    ''' <summary>
    ''' Same pass-through pattern as the entry above. Reads and writes go straight to
    ''' _img_menu_file_delete.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Datei löschen' aus.")> _
Public Property img_menu_file_delete() As System.Drawing.Image
        Get
            Return _img_menu_file_delete
        End Get
        Set(ByVal value As System.Drawing.Image)
            ' Assigning here changes only this field. Two properties can still be given the same
            ' Image object, and they then share that one instance.
            _img_menu_file_delete = value
        End Set
    End Property
    Private _img_menu_file_delete As System.Drawing.Image

    ''' <summary>
    ''' File rename entry. Each menu image has its own field, so replacing one picture never changes
    ''' another menu entry.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Datei umbenennen' aus.")> _
   Public Property img_menu_file_rename() As System.Drawing.Image
        Get
            Return _img_menu_file_rename
        End Get
        Set(ByVal value As System.Drawing.Image)
            ' No change notification is raised. A menu that already shows the old picture keeps it
            ' until it reads the property again.
            _img_menu_file_rename = value
        End Set
    End Property
    Private _img_menu_file_rename As System.Drawing.Image

    ''' <summary>
    ''' File-new entry. The three file entries are delete, rename and new, and the folder entries
    ''' below mirror them one for one.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Datei neu' aus.")> _
   Public Property img_menu_file_new() As System.Drawing.Image
        Get
            Return _img_menu_file_new
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_menu_file_new = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until set, like every image field in this class.
    ''' </summary>
    Private _img_menu_file_new As System.Drawing.Image

    ''' <summary>
    ''' Folder delete entry. It pairs with img_menu_file_delete but is stored separately, so files
    ''' and folders can use different pictures.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
  System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ordner löschen' aus.")> _
  Public Property img_menu_folder_delete() As System.Drawing.Image
        Get
            Return _img_menu_folder_delete
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_menu_folder_delete = value
        End Set
    End Property
    Private _img_menu_folder_delete As System.Drawing.Image

    ''' <summary>
    ''' Folder rename entry, the folder counterpart of img_menu_file_rename.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
  System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ordner umbenennen' aus.")> _
  Public Property img_menu_folder_rename() As System.Drawing.Image
        Get
            Return _img_menu_folder_rename
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_menu_folder_rename = value
        End Set
    End Property
    Private _img_menu_folder_rename As System.Drawing.Image

    ''' <summary>
    ''' Folder-new entry, the folder counterpart of img_menu_file_new.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
  System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ordner neu' aus.")> _
  Public Property img_menu_folder_new() As System.Drawing.Image
        Get
            Return _img_menu_folder_new
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_menu_folder_new = value
        End Set
    End Property
    Private _img_menu_folder_new As System.Drawing.Image

    ''' <summary>
    ''' Mail protocol menu entry, also asking for 16x16.
    ''' </summary>
    <System.ComponentModel.Category("Menu"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Mail-Protokoll' aus.")> _
   Public Property img_menu_Mail_Protocol() As System.Drawing.Image
        Get
            Return _img_menu_Mail_Protocol
        End Get
        Set(ByVal Value As System.Drawing.Image)
            _img_menu_Mail_Protocol = Value
        End Set
    End Property
    Private _img_menu_Mail_Protocol As System.Drawing.Image

    ''' <summary>
    ''' Category "Status" starts the status-light images. Each state has three sizes: small 16x16,
    ''' medium 32x32 and big 64x64. Each step doubles the side, so the pixel counts are 256, 1024
    ''' and 4096.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - nichts' aus.")> _
    Public Property img_status_none_small() As System.Drawing.Image
        Get
            ' Returns the small picture for the 'none' state, or Nothing if none was assigned. No
            ' fallback to the medium or big version happens here.
            Return _img_status_none_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_none_small = value
        End Set
    End Property
    Private _img_status_none_small As System.Drawing.Image
    ''' <summary>
    ''' Medium version of the same state. The three sizes are not linked: setting the small image
    ''' leaves medium and big untouched, and each stays Nothing until it is assigned itself.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - nichts' aus.")> _
   Public Property img_status_none_medium() As System.Drawing.Image
        Get
            Return _img_status_none_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            ' Any size is accepted. A 16x16 picture stored here stays 16x16, because no scaling
            ' happens in this setter.
            _img_status_none_medium = value
        End Set
    End Property
    Private _img_status_none_medium As System.Drawing.Image
    ''' <summary>
    ''' Big 64x64 version of the 'none' state, completing this triple.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
 System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - nichts' aus.")> _
 Public Property img_status_none_big() As System.Drawing.Image
        Get
            Return _img_status_none_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_none_big = value
        End Set
    End Property
    Private _img_status_none_big As System.Drawing.Image

    ''' <summary>
    ''' Green state, small size. The states in this file are none, green, yellow, red, white, black,
    ''' grey, orange and purple. That is nine states times three sizes, 27 status properties in all.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - grün' aus.")> _
    Public Property img_status_green_small() As System.Drawing.Image
        Get
            Return _img_status_green_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_green_small = value
        End Set
    End Property
    Private _img_status_green_small As System.Drawing.Image
    ''' <summary>
    ''' Green, medium size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - grün' aus.")> _
    Public Property img_status_green_medium() As System.Drawing.Image
        Get
            Return _img_status_green_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_green_medium = value
        End Set
    End Property
    Private _img_status_green_medium As System.Drawing.Image
    ''' <summary>
    ''' Green, big size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
 System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - grün' aus.")> _
 Public Property img_status_green_big() As System.Drawing.Image
        Get
            Return _img_status_green_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_green_big = value
        End Set
    End Property
    Private _img_status_green_big As System.Drawing.Image

    ''' <summary>
    ''' Yellow state, small size. The triple follows the same 16/32/64 layout as green.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - gelb' aus.")> _
   Public Property img_status_yellow_small() As System.Drawing.Image
        Get
            Return _img_status_yellow_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_yellow_small = value
        End Set
    End Property
    Private _img_status_yellow_small As System.Drawing.Image
    ''' <summary>
    ''' Yellow, medium 32x32.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - gelb' aus.")> _
   Public Property img_status_yellow_medium() As System.Drawing.Image
        Get
            Return _img_status_yellow_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_yellow_medium = value
        End Set
    End Property
    Private _img_status_yellow_medium As System.Drawing.Image
    ''' <summary>
    ''' Yellow, big 64x64.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - gelb' aus.")> _
Public Property img_status_yellow_big() As System.Drawing.Image
        Get
            Return _img_status_yellow_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_yellow_big = value
        End Set
    End Property
    Private _img_status_yellow_big As System.Drawing.Image

    ''' <summary>
    ''' Red state, small size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - rot' aus.")> _
   Public Property img_status_red_small() As System.Drawing.Image
        Get
            Return _img_status_red_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_red_small = value
        End Set
    End Property
    Private _img_status_red_small As System.Drawing.Image
    ''' <summary>
    ''' Red, medium size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - rot' aus.")> _
   Public Property img_status_red_medium() As System.Drawing.Image
        Get
            Return _img_status_red_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_red_medium = value
        End Set
    End Property
    Private _img_status_red_medium As System.Drawing.Image
    ''' <summary>
    ''' Red, big size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - rot' aus.")> _
Public Property img_status_red_big() As System.Drawing.Image
        Get
            Return _img_status_red_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_red_big = value
        End Set
    End Property
    Private _img_status_red_big As System.Drawing.Image

    ''' <summary>
    ''' White state, small 16x16. Like the other triples, the size is suggested by the description,
    ''' not enforced.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - weiß' aus.")> _
   Public Property img_status_white_small() As System.Drawing.Image
        Get
            Return _img_status_white_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_white_small = value
        End Set
    End Property
    Private _img_status_white_small As System.Drawing.Image
    ''' <summary>
    ''' White, medium size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - weiß' aus.")> _
   Public Property img_status_white_medium() As System.Drawing.Image
        Get
            Return _img_status_white_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_white_medium = value
        End Set
    End Property
    Private _img_status_white_medium As System.Drawing.Image
    ''' <summary>
    ''' White, big size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - weiß' aus.")> _
Public Property img_status_white_big() As System.Drawing.Image
        Get
            Return _img_status_white_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_white_big = value
        End Set
    End Property
    Private _img_status_white_big As System.Drawing.Image

    ''' <summary>
    ''' Black state, small size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
             System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - schwarz' aus.")> _
             Public Property img_status_black_small() As System.Drawing.Image
        Get
            Return _img_status_black_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_black_small = value
        End Set
    End Property
    Private _img_status_black_small As System.Drawing.Image
    ''' <summary>
    ''' Black, medium size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - schwarz' aus.")> _
   Public Property img_status_black_medium() As System.Drawing.Image
        Get
            Return _img_status_black_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_black_medium = value
        End Set
    End Property
    Private _img_status_black_medium As System.Drawing.Image
    ''' <summary>
    ''' Black, big size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - schwarz' aus.")> _
Public Property img_status_black_big() As System.Drawing.Image
        Get
            Return _img_status_black_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_black_big = value
        End Set
    End Property
    Private _img_status_black_big As System.Drawing.Image

    ''' <summary>
    ''' From here the color part of the name is capitalised (Grey, Orange, Purple). VB source
    ''' ignores case, but a lookup by name through reflection, which is case-sensitive by default,
    ''' must use this exact spelling.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
             System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - grau' aus.")> _
             Public Property img_status_Grey_small() As System.Drawing.Image
        Get
            Return _img_status_Grey_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Grey_small = value
        End Set
    End Property
    Private _img_status_Grey_small As System.Drawing.Image
    ''' <summary>
    ''' Grey, medium size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - grau' aus.")> _
   Public Property img_status_Grey_medium() As System.Drawing.Image
        Get
            Return _img_status_Grey_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Grey_medium = value
        End Set
    End Property
    Private _img_status_Grey_medium As System.Drawing.Image
    ''' <summary>
    ''' Grey, big size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - grau' aus.")> _
Public Property img_status_Grey_big() As System.Drawing.Image
        Get
            Return _img_status_Grey_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Grey_big = value
        End Set
    End Property
    Private _img_status_Grey_big As System.Drawing.Image
    ''' <summary>
    ''' Orange state, small size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
          System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - orange' aus.")> _
          Public Property img_status_Orange_small() As System.Drawing.Image
        Get
            Return _img_status_Orange_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Orange_small = value
        End Set
    End Property
    Private _img_status_Orange_small As System.Drawing.Image
    ''' <summary>
    ''' Orange, medium size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - orange' aus.")> _
   Public Property img_status_Orange_medium() As System.Drawing.Image
        Get
            Return _img_status_Orange_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Orange_medium = value
        End Set
    End Property
    Private _img_status_Orange_medium As System.Drawing.Image
    ''' <summary>
    ''' Orange, big size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - orange' aus.")> _
Public Property img_status_Orange_big() As System.Drawing.Image
        Get
            Return _img_status_Orange_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Orange_big = value
        End Set
    End Property
    Private _img_status_Orange_big As System.Drawing.Image
    ''' <summary>
    ''' Purple state, small size. Its description calls the state 'lila'.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
          System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - lila' aus.")> _
          Public Property img_status_Purple_small() As System.Drawing.Image
        Get
            Return _img_status_Purple_small
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Purple_small = value
        End Set
    End Property
    Private _img_status_Purple_small As System.Drawing.Image
    ''' <summary>
    ''' Purple, medium size.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Status - lila' aus.")> _
   Public Property img_status_Purple_medium() As System.Drawing.Image
        Get
            Return _img_status_Purple_medium
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Purple_medium = value
        End Set
    End Property
    Private _img_status_Purple_medium As System.Drawing.Image
    ''' <summary>
    ''' Purple, big size. This ends the 27 status properties.
    ''' </summary>
    <System.ComponentModel.Category("Status"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Status - lila' aus.")> _
Public Property img_status_Purple_big() As System.Drawing.Image
        Get
            Return _img_status_Purple_big
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_status_Purple_big = value
        End Set
    End Property
    Private _img_status_Purple_big As System.Drawing.Image

    ''' <summary>
    ''' Category "CSNews". This is the main news picture, asking for 64x64.
    ''' </summary>
    <System.ComponentModel.Category("CSNews"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Neuigkeit' aus.")> _
    Public Property img_csnews_InfoImage() As System.Drawing.Image
        Get
            Return _img_csnews_InfoImage
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_csnews_InfoImage = value
        End Set
    End Property
    Private _img_csnews_InfoImage As System.Drawing.Image

    ''' <summary>
    ''' Overlay picture for the 'new' marker. At 32x32 against the 64x64 info image, it has half the
    ''' side and a quarter of the pixel count.
    ''' </summary>
    <System.ComponentModel.Category("CSNews"), _
   System.ComponentModel.Description("Bitte wählen Sie ein OverlayBild mit der Größe von 32x32 Pixel für 'Neu' aus.")> _
    Public Property img_csnews_OverlayNew() As System.Drawing.Image
        Get
            Return _img_csnews_OverlayNew
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_csnews_OverlayNew = value
        End Set
    End Property
    Private _img_csnews_OverlayNew As System.Drawing.Image

    ' CommunicationGroup

    <System.ComponentModel.Category("CommunicationGroup"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches, ein Telefon Anschluss darstellt")> _
           Public Property img_CommunicationGroup_Phone() As System.Drawing.Image
        Get
            Return _img_CommunicationGroup_Phone
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_CommunicationGroup_Phone = value
        End Set
    End Property
    Private _img_CommunicationGroup_Phone As System.Drawing.Image

    ''' <summary>
    ''' Mobile-phone channel icon, same 16x12 size as the phone icon.
    ''' </summary>
    <System.ComponentModel.Category("CommunicationGroup"), _
   System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches, ein Handy Anschluss darstellt")> _
          Public Property img_CommunicationGroup_Handy() As System.Drawing.Image
        Get
            Return _img_CommunicationGroup_Handy
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_CommunicationGroup_Handy = value
        End Set
    End Property
    Private _img_CommunicationGroup_Handy As System.Drawing.Image

    ''' <summary>
    ''' Fax channel icon, 16x12.
    ''' </summary>
    <System.ComponentModel.Category("CommunicationGroup"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches, ein Fax Anschluss darstellt")> _
   Public Property img_CommunicationGroup_Fax() As System.Drawing.Image
        Get
            Return _img_CommunicationGroup_Fax
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_CommunicationGroup_Fax = value
        End Set
    End Property
    Private _img_CommunicationGroup_Fax As System.Drawing.Image

    ''' <summary>
    ''' E-mail channel icon, 16x12.
    ''' </summary>
    <System.ComponentModel.Category("CommunicationGroup"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches, ein E-Mail Anschluss darstellt")> _
   Public Property img_CommunicationGroup_Mail() As System.Drawing.Image
        Get
            Return _img_CommunicationGroup_Mail
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_CommunicationGroup_Mail = value
        End Set
    End Property
    Private _img_CommunicationGroup_Mail As System.Drawing.Image

    ''' <summary>
    ''' Internet channel icon, the last of the five channel images.
    ''' </summary>
    <System.ComponentModel.Category("CommunicationGroup"), _
System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches, ein Internet Anschluss darstellt")> _
   Public Property img_CommunicationGroup_Internet() As System.Drawing.Image
        Get
            Return _img_CommunicationGroup_Internet
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_CommunicationGroup_Internet = value
        End Set
    End Property
    Private _img_CommunicationGroup_Internet As System.Drawing.Image

    ' InwardGoodsMovementStatus

    <System.ComponentModel.Category("InwardGoodsMovementStatus"), _
     System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches die Position als 'komplett geliefert' deklarieren soll")> _
            Public Property img_InwardGoodsMovementStatus_CompleteDelivered() As System.Drawing.Image
        Get
            Return _img_InwardGoodsMovementStatus_CompleteDelivered
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_InwardGoodsMovementStatus_CompleteDelivered = value
        End Set
    End Property
    Private _img_InwardGoodsMovementStatus_CompleteDelivered As System.Drawing.Image

    ''' <summary>
    ''' Partly delivered marker, the middle of the three delivery states.
    ''' </summary>
    <System.ComponentModel.Category("InwardGoodsMovementStatus"), _
     System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches die Position als 'teilweise geliefert' deklarieren soll")> _
            Public Property img_InwardGoodsMovementStatus_PartielDelivered() As System.Drawing.Image
        Get
            Return _img_InwardGoodsMovementStatus_PartielDelivered
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_InwardGoodsMovementStatus_PartielDelivered = value
        End Set
    End Property
    Private _img_InwardGoodsMovementStatus_PartielDelivered As System.Drawing.Image

    ''' <summary>
    ''' Not delivered marker. Like the other two, it is Nothing until assigned, so a caller has no
    ''' built-in picture for an unset state.
    ''' </summary>
    <System.ComponentModel.Category("InwardGoodsMovementStatus"), _
     System.ComponentModel.Description("Bitte wählen Sie ein Bild (16px x 12px) aus welches die Position als 'nicht geliefert' deklarieren soll")> _
            Public Property img_InwardGoodsMovementStatus_NothingDelivered() As System.Drawing.Image
        Get
            Return _img_InwardGoodsMovementStatus_NothingDelivered
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_InwardGoodsMovementStatus_NothingDelivered = value
        End Set
    End Property
    Private _img_InwardGoodsMovementStatus_NothingDelivered As System.Drawing.Image

    ' StyleInfo

    <System.ComponentModel.Category("StyleInfo"), _
    System.ComponentModel.Description("Hier geben Sie den Namen für Ihre Farbeinstellungen an.")> _
    Public Property StyleName() As String
        Get
            Return _StyleName
        End Get
        Set(ByVal value As String)
            ' Stores the text as given, with no trimming, length limit or check for duplicate
            ' style names.
            _StyleName = value
        End Set
    End Property
    Private _StyleName As String

    ''' <summary>
    ''' Free-text description of the style, stored as given.
    ''' </summary>
    <System.ComponentModel.Category("StyleInfo"), _
    System.ComponentModel.Description("Hier geben Sie die Beschreibung für Ihre Farbeinstellungen an.")> _
    Public Property StyleDescription() As String
        Get
            Return _StyleDescription
        End Get
        Set(ByVal value As String)
            _StyleDescription = value
        End Set
    End Property
    Private _StyleDescription As String

    ''' <summary>
    ''' Author text for the style, stored as given and Nothing until set.
    ''' </summary>
    <System.ComponentModel.Category("StyleInfo"), _
    System.ComponentModel.Description("Hier geben Sie die Beschreibung für Ihre Farbeinstellungen an.")> _
    Public Property StyleAutor() As String
        Get
            Return _StyleAutor
        End Get
        Set(ByVal value As String)
            _StyleAutor = value
        End Set
    End Property
    Private _StyleAutor As String

    ''' <summary>
    ''' The version is kept as free text, so no format is checked. Comparing two versions through
    ''' this property compares strings: for example, "10" sorts before "9" in an ordinal comparison.
    ''' </summary>
    <System.ComponentModel.Category("StyleInfo"), _
    System.ComponentModel.Description("Hier geben Sie die Version für Ihre Farbeinstellungen an.")> _
    Public Property StyleVersion() As String
        Get
            Return _StyleVersion
        End Get
        Set(ByVal value As String)
            _StyleVersion = value
        End Set
    End Property
    Private _StyleVersion As String

    ' Global

    <System.ComponentModel.Category("Global"), _
    System.ComponentModel.Description("Hiermit wählen Sie die allgemeine Hintergrundfarbe aus.")> _
    Public Property GlobalBackColor() As System.Drawing.Color
        Get
            Return _GlobalBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _GlobalBackColor = value
        End Set
    End Property
    Private _GlobalBackColor As System.Drawing.Color

    ''' <summary>
    ''' Fallback picture shown when no other picture is available. Its name starts with a capital I,
    ''' unlike the img_ properties. It is itself Nothing until assigned, so a caller that uses it as
    ''' a fallback still needs a check.
    ''' </summary>
    <System.ComponentModel.Category("Global"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild aus was angezeigt wird, wenn aktuell kein Bild vorhanden ist.")> _
    Public Property Img_NoImage() As System.Drawing.Image
        Get
            Return _Img_NoImage
        End Get
        Set(ByVal value As System.Drawing.Image)
            _Img_NoImage = value
        End Set
    End Property
    Private _Img_NoImage As System.Drawing.Image

    ''' <summary>
    ''' Text color for positive information. It and the three colors after it (neutral, negative,
    ''' warning) are independent values, and none is derived from another.
    ''' </summary>
    <System.ComponentModel.Category("Global"), _
    System.ComponentModel.Description("Hiermit wählen Sie die allgemeine Schriftfarbe für 'Positive' Informationen aus.")> _
    Public Property GlobalForeColor_Positive() As System.Drawing.Color
        Get
            Return _GlobalForeColor_Positive
        End Get
        Set(ByVal value As System.Drawing.Color)
            _GlobalForeColor_Positive = value
        End Set
    End Property
    Private _GlobalForeColor_Positive As System.Drawing.Color

    ''' <summary>
    ''' Text color for neutral information.
    ''' </summary>
    <System.ComponentModel.Category("Global"), _
    System.ComponentModel.Description("Hiermit wählen Sie die allgemeine Schriftfarbe für 'Neutrale' Informationen aus.")> _
    Public Property GlobalForeColor_Neutral() As System.Drawing.Color
        Get
            Return _GlobalForeColor_Neutral
        End Get
        Set(ByVal value As System.Drawing.Color)
            _GlobalForeColor_Neutral = value
        End Set
    End Property
    Private _GlobalForeColor_Neutral As System.Drawing.Color

    ''' <summary>
    ''' Text color for negative information.
    ''' </summary>
    <System.ComponentModel.Category("Global"), _
    System.ComponentModel.Description("Hiermit wählen Sie die allgemeine Schriftfarbe für 'Negative' Informationen aus.")> _
    Public Property GlobalForeColor_Negative() As System.Drawing.Color
        Get
            Return _GlobalForeColor_Negative
        End Get
        Set(ByVal value As System.Drawing.Color)
            _GlobalForeColor_Negative = value
        End Set
    End Property
    Private _GlobalForeColor_Negative As System.Drawing.Color

    ''' <summary>
    ''' Text color for warnings, the last of the four global text colors.
    ''' </summary>
    <System.ComponentModel.Category("Global"), _
    System.ComponentModel.Description("Hiermit wählen Sie die allgemeine Schriftfarbe für 'Warnung' aus.")> _
    Public Property GlobalForeColor_Warning() As System.Drawing.Color
        Get
            Return _GlobalForeColor_Warning
        End Get
        Set(ByVal value As System.Drawing.Color)
            _GlobalForeColor_Warning = value
        End Set
    End Property
    Private _GlobalForeColor_Warning As System.Drawing.Color

    ' ProgressControl

    <System.ComponentModel.Category("ProgressControl"), _
    System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe des Status-Controls aus.")> _
    Public Property Progress_Control_BackColor() As System.Drawing.Color
        Get
            Return _Progress_Control_BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _Progress_Control_BackColor = value
        End Set
    End Property
    Private _Progress_Control_BackColor As System.Drawing.Color

    ''' <summary>
    ''' Background color of the bar area itself, separate from the control background above.
    ''' </summary>
    <System.ComponentModel.Category("ProgressControl"), _
    System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der Status-Anzeige aus.")> _
    Public Property Progress_Bar_BackColor() As System.Drawing.Color
        Get
            Return _Progress_Bar_BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _Progress_Bar_BackColor = value
        End Set
    End Property
    Private _Progress_Bar_BackColor As System.Drawing.Color

    ''' <summary>
    ''' Foreground color of the bar, the part that shows progress.
    ''' </summary>
    <System.ComponentModel.Category("ProgressControl"), _
    System.ComponentModel.Description("Hiermit wählen Sie die Vordergrundfarbe der Status-Anzeige aus.")> _
    Public Property Progress_Bar_ForeColor() As System.Drawing.Color
        Get
            Return _Progress_Bar_ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _Progress_Bar_ForeColor = value
        End Set
    End Property
    Private _Progress_Bar_ForeColor As System.Drawing.Color

    ' GraficSchema

    <System.ComponentModel.Category("GraficSchema"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 434x380 Pixel als Willkommensbild aus.")> _
    Public Property img_Main() As System.Drawing.Image
        Get
            Return _img_Main
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_Main = value
        End Set
    End Property
    Private _img_Main As System.Drawing.Image

    ''' <summary>
    ''' Logo picture, asking for 155x75. Its height of 75 matches the header and both footer images
    ''' below.
    ''' </summary>
    <System.ComponentModel.Category("GraficSchema"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 155x75 Pixel als Logo aus.")> _
    Public Property img_Logo() As System.Drawing.Image
        Get
            Return _img_Logo
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_Logo = value
        End Set
    End Property
    Private _img_Logo As System.Drawing.Image

    ''' <summary>
    ''' Header picture, asking for 1 pixel wide by 75 high. At one column it holds just 75 pixels,
    ''' so only its vertical color run matters.
    ''' </summary>
    <System.ComponentModel.Category("GraficSchema"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 1x75 Pixel als Header aus.")> _
    Public Property img_Header() As System.Drawing.Image
        Get
            Return _img_Header
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_Header = value
        End Set
    End Property
    Private _img_Header As System.Drawing.Image

    ''' <summary>
    ''' Footer picture in its normal state, also 1x75.
    ''' </summary>
    <System.ComponentModel.Category("GraficSchema"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 1x75 Pixel als Footer-Normal aus.")> _
    Public Property img_FooterNormal() As System.Drawing.Image
        Get
            Return _img_FooterNormal
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_FooterNormal = value
        End Set
    End Property
    Private _img_FooterNormal As System.Drawing.Image

    ''' <summary>
    ''' Footer picture in its active state. Normal and active are stored separately, and a caller
    ''' picks one of the two fields.
    ''' </summary>
    <System.ComponentModel.Category("GraficSchema"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 1x75 Pixel als Footer-Aktiv aus.")> _
    Public Property img_FooterActiv() As System.Drawing.Image
        Get
            Return _img_FooterActiv
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_FooterActiv = value
        End Set
    End Property
    Private _img_FooterActiv As System.Drawing.Image

    ' MORE

    <System.ComponentModel.Category("MORE"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'MORE Notiz' aus.")> _
    Public Property img_MORE_Note() As System.Drawing.Image
        Get
            Return _img_MORE_Note
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_MORE_Note = value
        End Set
    End Property
    Private _img_MORE_Note As System.Drawing.Image

    ''' <summary>
    ''' Image for a visit field set to yes. It pairs with img_MORE_VisitFieldNo, and a caller
    ''' chooses between the two by the field's value.
    ''' </summary>
    <System.ComponentModel.Category("MORE"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'MORE Notiz' aus.")> _
    Public Property img_MORE_VisitFieldYes() As System.Drawing.Image
        Get
            Return _img_MORE_VisitFieldYes
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_MORE_VisitFieldYes = value
        End Set
    End Property
    Private _img_MORE_VisitFieldYes As System.Drawing.Image

    ''' <summary>
    ''' Image for a visit field set to no, the other half of the yes/no pair.
    ''' </summary>
    <System.ComponentModel.Category("MORE"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'MORE Notiz' aus.")> _
    Public Property img_MORE_VisitFieldNo() As System.Drawing.Image
        Get
            Return _img_MORE_VisitFieldNo
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_MORE_VisitFieldNo = value
        End Set
    End Property
    Private _img_MORE_VisitFieldNo As System.Drawing.Image

    ' Document

    <System.ComponentModel.Category("Document"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg-Art Handelsvertretung' aus.")> _
    Public Property img_DocumentCharacter_CommercialAgency() As System.Drawing.Image
        Get
            Return _img_DocumentCharacter_CommercialAgency
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_DocumentCharacter_CommercialAgency = value
        End Set
    End Property
    Private _img_DocumentCharacter_CommercialAgency As System.Drawing.Image

    ''' <summary>
    ''' Picture for the billing document kind. It is Nothing until assigned, like all the other
    ''' image properties.
    ''' </summary>
    <System.ComponentModel.Category("Document"), _
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg-Art Fakturation' aus.")> _
    Public Property img_DocumentCharacter_Billing() As System.Drawing.Image
        Get
            Return _img_DocumentCharacter_Billing
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img_DocumentCharacter_Billing = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for img_DocumentCharacter_Billing, the last setting in this class.
    ''' </summary>
    Private _img_DocumentCharacter_Billing As System.Drawing.Image

End Class
