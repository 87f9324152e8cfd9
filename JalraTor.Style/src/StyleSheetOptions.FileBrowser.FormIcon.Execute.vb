' Holds the images and icons a style sheet supplies to the user interface, as plain get/set
' properties over private fields, grouped for the file browser, check states, form icons and
' window buttons, edit commands, and notification-bar states. Each property reads and writes only
' its own field, so properties share no state and can be set in any order. No field has an
' initializer, so every getter returns Nothing until its setter has run. The Category and
' Description attributes are read by System.ComponentModel consumers such as a PropertyGrid, which
' groups entries by category and shows the description as help text.
Partial Class StyleSheetOptions

#Region "Properties"

#Region "Icons"

#Region "FileBrowser"

    ''' <summary>
    ''' Backing field for the first of five 48x48 folder images in the FileBrowser group. It starts
    ''' as Nothing, and only the property below writes it.
    ''' </summary>
    Private _img_MyPicturesFolder As Image
    ''' <summary>
    ''' Every property in this region shares the category string "FileBrowser", so a PropertyGrid
    ''' lists them under one heading. Renaming that string for one property would split it into its
    ''' own group without changing any behaviour.
    ''' </summary>
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (48px x 48px) aus welches die Eigenen Bilder darstellt")>
    Public Property img_MyPicturesFolder() As Image
        Get
            ' Returns the stored reference itself, so each read yields the same Image object that
            ' was last assigned, or Nothing.
            Return Me._img_MyPicturesFolder
        End Get
        Set(ByVal value As Image)
            ' Stores whatever reference is passed, including Nothing, without checking it. The
            ' 48px x 48px size in the description is only a hint to whoever picks the image; a
            ' 16x16 or 256x256 image is accepted just the same.
            Me._img_MyPicturesFolder = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the pictures folder: a 48x48 folder image with no default, read and written
    ''' only through the property below.
    ''' </summary>
    Private _img_MyMusicFolder As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (48px x 48px) aus welches die Eigene Musik darstellt")>
    Public Property img_MyMusicFolder() As Image
        Get
            Return Me._img_MyMusicFolder
        End Get
        Set(ByVal value As Image)
            Me._img_MyMusicFolder = value
        End Set
    End Property

    ''' <summary>
    ''' Third 48x48 folder image. Its description differs from the one before it only in the folder
    ''' it names, so the property name is what tells them apart in code.
    ''' </summary>
    Private _img_MyDocumentsFolder As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (48px x 48px) aus welches die Eigenen Dateien darstellt")>
    Public Property img_MyDocumentsFolder() As Image
        Get
            Return Me._img_MyDocumentsFolder
        End Get
        Set(ByVal value As Image)
            Me._img_MyDocumentsFolder = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth of the 48x48 folder images; it holds Nothing until assigned, like all the others.
    ''' </summary>
    Private _img_MyComputerFolder As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (48px x 48px) aus welches den Arbeitsplatz darstellt")>
    Public Property img_MyComputerFolder() As Image
        Get
            Return Me._img_MyComputerFolder
        End Get
        Set(ByVal value As Image)
            Me._img_MyComputerFolder = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the five 48x48 folder images; the file-type entries that follow switch to 16x16 in
    ''' their descriptions.
    ''' </summary>
    Private _img_DesktopFolder As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (48px x 48px) aus welches den Desktop darstellt")>
    Public Property img_DesktopFolder() As Image
        Get
            Return Me._img_DesktopFolder
        End Get
        Set(ByVal value As Image)
            Me._img_DesktopFolder = value
        End Set
    End Property

    ''' <summary>
    ''' First of fourteen 16x16 file-type images, from Unknown to Application. Its description names
    ''' no file format, unlike the thirteen after it.
    ''' </summary>
    Private _img_File_Unknown As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine unbekannte Datei darstellt")>
    Public Property img_File_Unknown() As Image
        Get
            ' Returns Nothing if no image was assigned; nothing in this class supplies a fallback
            ' from another property.
            Return Me._img_File_Unknown
        End Get
        Set(ByVal value As Image)
            Me._img_File_Unknown = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Excel' format. The format name is stored only in the description text;
    ''' nothing here maps file extensions to this property.
    ''' </summary>
    Private _img_File_Excel As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Excel' darstellt")>
    Public Property img_File_Excel() As Image
        Get
            Return Me._img_File_Excel
        End Get
        Set(ByVal value As Image)
            Me._img_File_Excel = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Word' format, independent of every other file-type field.
    ''' </summary>
    Private _img_File_Word As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Word' darstellt")>
    Public Property img_File_Word() As Image
        Get
            Return Me._img_File_Word
        End Get
        Set(ByVal value As Image)
            Me._img_File_Word = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Acrobat' format; assigning it leaves all other file-type images
    ''' untouched.
    ''' </summary>
    Private _img_File_Acrobat As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Acrobat' darstellt")>
    Public Property img_File_Acrobat() As Image
        Get
            Return Me._img_File_Acrobat
        End Get
        Set(ByVal value As Image)
            Me._img_File_Acrobat = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Mail' file format. It is separate from img_Execute_Add_Mail in the
    ''' Execute group; setting one does not set the other.
    ''' </summary>
    Private _img_File_Mail As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Mail' darstellt")>
    Public Property img_File_Mail() As Image
        Get
            Return Me._img_File_Mail
        End Get
        Set(ByVal value As Image)
            Me._img_File_Mail = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Picture' file format. It is separate from the 48x48 pictures folder
    ''' image above.
    ''' </summary>
    Private _img_File_Picture As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Picture' darstellt")>
    Public Property img_File_Picture() As Image
        Get
            Return Me._img_File_Picture
        End Get
        Set(ByVal value As Image)
            Me._img_File_Picture = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Video' file format.
    ''' </summary>
    Private _img_File_Video As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Video' darstellt")>
    Public Property img_File_Video() As Image
        Get
            Return Me._img_File_Video
        End Get
        Set(ByVal value As Image)
            Me._img_File_Video = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Sound' file format. It is separate from the 48x48 music folder image.
    ''' </summary>
    Private _img_File_Sound As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Sound' darstellt")>
    Public Property img_File_Sound() As Image
        Get
            Return Me._img_File_Sound
        End Get
        Set(ByVal value As Image)
            Me._img_File_Sound = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Text' format. RichText below has its own field, so the two can hold
    ''' different images or the same one.
    ''' </summary>
    Private _img_File_Text As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Text' darstellt")>
    Public Property img_File_Text() As Image
        Get
            Return Me._img_File_Text
        End Get
        Set(ByVal value As Image)
            Me._img_File_Text = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'RichText' format.
    ''' </summary>
    Private _img_File_RichText As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'RichText' darstellt")>
    Public Property img_File_RichText() As Image
        Get
            Return Me._img_File_RichText
        End Get
        Set(ByVal value As Image)
            Me._img_File_RichText = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'CSV' format. It is independent of the Excel and Text images even though
    ''' the formats are related.
    ''' </summary>
    Private _img_File_CSV As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'CSV' darstellt")>
    Public Property img_File_CSV() As Image
        Get
            Return Me._img_File_CSV
        End Get
        Set(ByVal value As Image)
            Me._img_File_CSV = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Access' format.
    ''' </summary>
    Private _img_File_Access As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Access' darstellt")>
    Public Property img_File_Access() As Image
        Get
            Return Me._img_File_Access
        End Get
        Set(ByVal value As Image)
            Me._img_File_Access = value
        End Set
    End Property

    ''' <summary>
    ''' 16x16 image for the 'Archive' format.
    ''' </summary>
    Private _img_File_Archive As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Archive' darstellt")>
    Public Property img_File_Archive() As Image
        Get
            Return Me._img_File_Archive
        End Get
        Set(ByVal value As Image)
            Me._img_File_Archive = value
        End Set
    End Property

    ''' <summary>
    ''' Last file-type image. Its description calls the format 'Programm' while the property is
    ''' named img_File_Application, so code has to use the property name.
    ''' </summary>
    Private _img_File_Application As Image
    <System.ComponentModel.Category("FileBrowser")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Datei im Format 'Programm' darstellt")>
    Public Property img_File_Application() As Image
        Get
            Return Me._img_File_Application
        End Get
        Set(ByVal value As Image)
            Me._img_File_Application = value
        End Set
    End Property

#End Region

#Region "Checked"

    ''' <summary>
    ''' First of a yes/no pair of 16x16 status images in the "Checked" category. Nothing links the
    ''' two fields, so either can be Nothing while the other is set.
    ''' </summary>
    Private _img_status_checked_yes As Image
    <System.ComponentModel.Category("Checked")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - geprüft' aus.")>
    Public Property img_status_checked_yes() As Image
        Get
            ' Returns the 'checked' image, or Nothing if no style sheet value has been assigned.
            Return Me._img_status_checked_yes
        End Get
        Set(ByVal value As Image)
            Me._img_status_checked_yes = value
        End Set
    End Property

    ''' <summary>
    ''' The 'not checked' counterpart; assigning it has no effect on img_status_checked_yes.
    ''' </summary>
    Private _img_status_checked_no As Image
    <System.ComponentModel.Category("Checked")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Status - nicht geprüft' aus.")>
    Public Property img_status_checked_no() As Image
        Get
            Return Me._img_status_checked_no
        End Get
        Set(ByVal value As Image)
            Me._img_status_checked_no = value
        End Set
    End Property

#End Region

#Region "FormIcon"

    ''' <summary>
    ''' First of eleven properties typed System.Drawing.Icon rather than Image, so the value can go
    ''' where an Icon is required, such as Form.Icon. An Image cannot be assigned here without first
    ''' being converted to an Icon.
    ''' </summary>
    Private _ico_Form_Import_InterfaceIndividual As System.Drawing.Icon
    ''' <summary>
    ''' The "FormIcon" category holds both these Icon-typed form icons and the Image-typed
    ''' window-button images further down, so the grid shows them under one heading.
    ''' </summary>
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import Allgemein' aus.")>
    Public Property ico_Form_Import_InterfaceIndividual() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_InterfaceIndividual
        End Get
        Set(ByVal value As System.Drawing.Icon)
            ' Stores the Icon reference as given. The 16x16 size in the description is not
            ' checked, and an icon with several sizes is accepted unchanged.
            Me._ico_Form_Import_InterfaceIndividual = value
        End Set
    End Property

    ''' <summary>
    ''' Export counterpart of the general import icon; the two are separate fields and may differ.
    ''' </summary>
    Private _ico_Form_Export_InterfaceIndividual As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Export Allgemein' aus.")>
    Public Property ico_Form_Export_InterfaceIndividual() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Export_InterfaceIndividual
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Export_InterfaceIndividual = value
        End Set
    End Property

    ''' <summary>
    ''' Icon for the address import form, typed System.Drawing.Icon like the rest of this block.
    ''' </summary>
    Private _ico_Form_Import_MainAddress As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import Adressen' aus.")>
    Public Property ico_Form_Import_MainAddress() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_MainAddress
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Import_MainAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Icon for the bank-code import form.
    ''' </summary>
    Private _ico_Form_Import_Bank As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import BLZ (Kreditinstitute)' aus.")>
    Public Property ico_Form_Import_Bank() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_Bank
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Import_Bank = value
        End Set
    End Property

    ''' <summary>
    ''' Icon for the customs tariff number import form.
    ''' </summary>
    Private _ico_Form_Import_CustomsTariffNumber As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import Zolltarifnummern' aus.")>
    Public Property ico_Form_Import_CustomsTariffNumber() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_CustomsTariffNumber
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Import_CustomsTariffNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Icon for the FAS_Account import form. The FAS name part is kept as it stands.
    ''' </summary>
    Private _ico_Form_Import_FAS_Account As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import FIBU-Konten' aus.")>
    Public Property ico_Form_Import_FAS_Account() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_FAS_Account
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Import_FAS_Account = value
        End Set
    End Property

    ''' <summary>
    ''' Icon for the FAS_DebitorAdjustment import form.
    ''' </summary>
    Private _ico_Form_Import_FAS_DebitorAdjustment As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import FIBU-Debitorennummer Abgleich' aus.")>
    Public Property ico_Form_Import_FAS_DebitorAdjustment() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_FAS_DebitorAdjustment
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Import_FAS_DebitorAdjustment = value
        End Set
    End Property

    ''' <summary>
    ''' Icon for the post-code and city import form. The street variant below has its own field.
    ''' </summary>
    Private _ico_Form_Import_PostCodeCity As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import PLZ-Orte' aus.")>
    Public Property ico_Form_Import_PostCodeCity() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_PostCodeCity
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Import_PostCodeCity = value
        End Set
    End Property

    ''' <summary>
    ''' Icon for the post-code and street import form; last of the nine Import or Export icons.
    ''' </summary>
    Private _ico_Form_Import_PostCodeStreet As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Import PLZ-Straßen' aus.")>
    Public Property ico_Form_Import_PostCodeStreet() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Import_PostCodeStreet
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Import_PostCodeStreet = value
        End Set
    End Property


    ''' <summary>
    ''' First of two Control icons, still typed System.Drawing.Icon and still in the "FormIcon"
    ''' category, although the property names change from Import to Control.
    ''' </summary>
    Private _ico_Form_Control_Billing As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Automatische Rechnungserstellung' aus.")>
    Public Property ico_Form_Control_Billing() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Control_Billing
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Control_Billing = value
        End Set
    End Property

    ''' <summary>
    ''' Second Control icon and the last Icon-typed property; everything after it in this region is
    ''' System.Drawing.Image.
    ''' </summary>
    Private _ico_Form_Control_IncomingPayments As System.Drawing.Icon
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 16x16 Pixel für 'Formular - Automatische Buchung der Zahlungseingänge' aus.")>
    Public Property ico_Form_Control_IncomingPayments() As System.Drawing.Icon
        Get
            Return Me._ico_Form_Control_IncomingPayments
        End Get
        Set(ByVal value As System.Drawing.Icon)
            Me._ico_Form_Control_IncomingPayments = value
        End Set
    End Property

    ''' <summary>
    ''' From here, twelve window-button images carry the ico_ prefix but are typed
    ''' System.Drawing.Image, not Icon. They form four buttons (Minimize, Maximize, Shrink, Close)
    ''' times three states (Normal, Hover, Clicked). Their descriptions give 32x16, a button twice
    ''' as wide as it is tall.
    ''' </summary>
    Private _ico_Form_Change_Minimize_Normal As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Minimieren' aus.")>
    Public Property ico_Form_Change_Minimize_Normal() As System.Drawing.Image
        Get
            ' Returns the Normal-state Minimize image. Nothing here switches between states; that
            ' choice is left to whatever reads these three properties.
            Return Me._ico_Form_Change_Minimize_Normal
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Minimize_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Hover state of Minimize. Its description is word for word the same as the Normal and Clicked
    ''' entries, so in a PropertyGrid only the property name tells the three apart.
    ''' </summary>
    Private _ico_Form_Change_Minimize_Hover As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Minimieren' aus.")>
    Public Property ico_Form_Change_Minimize_Hover() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Minimize_Hover
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Minimize_Hover = value
        End Set
    End Property

    ''' <summary>
    ''' Clicked state of Minimize; it completes the first set of three.
    ''' </summary>
    Private _ico_Form_Change_Minimize_Clicked As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Minimieren' aus.")>
    Public Property ico_Form_Change_Minimize_Clicked() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Minimize_Clicked
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Minimize_Clicked = value
        End Set
    End Property


    ''' <summary>
    ''' Normal state of Maximize, the second of the four buttons, again 32x16 and typed Image.
    ''' </summary>
    Private _ico_Form_Change_Maximize_Normal As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Maximieren' aus.")>
    Public Property ico_Form_Change_Maximize_Normal() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Maximize_Normal
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Maximize_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Hover state of Maximize; it shares its description with the other two Maximize entries.
    ''' </summary>
    Private _ico_Form_Change_Maximize_Hover As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Maximieren' aus.")>
    Public Property ico_Form_Change_Maximize_Hover() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Maximize_Hover
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Maximize_Hover = value
        End Set
    End Property

    ''' <summary>
    ''' Clicked state of Maximize.
    ''' </summary>
    Private _ico_Form_Change_Maximize_Clicked As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Maximieren' aus.")>
    Public Property ico_Form_Change_Maximize_Clicked() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Maximize_Clicked
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Maximize_Clicked = value
        End Set
    End Property

    ''' <summary>
    ''' Normal state of the Shrink button, the third button set.
    ''' </summary>
    Private _ico_Form_Change_Shrink_Normal As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Verkleinern' aus.")>
    Public Property ico_Form_Change_Shrink_Normal() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Shrink_Normal
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Shrink_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Hover state of Shrink.
    ''' </summary>
    Private _ico_Form_Change_Shrink_Hover As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Verkleinern' aus.")>
    Public Property ico_Form_Change_Shrink_Hover() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Shrink_Hover
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Shrink_Hover = value
        End Set
    End Property

    ''' <summary>
    ''' Clicked state of Shrink.
    ''' </summary>
    Private _ico_Form_Change_Shrink_Clicked As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Verkleinern' aus.")>
    Public Property ico_Form_Change_Shrink_Clicked() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Shrink_Clicked
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Shrink_Clicked = value
        End Set
    End Property

    ''' <summary>
    ''' Normal state of the Close button, the fourth and last button set.
    ''' </summary>
    Private _ico_Form_Change_Close_Normal As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Schließen' aus.")>
    Public Property ico_Form_Change_Close_Normal() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Close_Normal
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Close_Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Hover state of Close.
    ''' </summary>
    Private _ico_Form_Change_Close_Hover As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Schließen' aus.")>
    Public Property ico_Form_Change_Close_Hover() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Close_Hover
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Close_Hover = value
        End Set
    End Property

    ''' <summary>
    ''' Clicked state of Close, the twelfth window-button image; a missing state simply stays
    ''' Nothing.
    ''' </summary>
    Private _ico_Form_Change_Close_Clicked As System.Drawing.Image
    <System.ComponentModel.Category("FormIcon")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Icon mit der Größe von 32x16 Pixel für 'Formular - Schließen' aus.")>
    Public Property ico_Form_Change_Close_Clicked() As System.Drawing.Image
        Get
            Return Me._ico_Form_Change_Close_Clicked
        End Get
        Set(ByVal value As System.Drawing.Image)
            Me._ico_Form_Change_Close_Clicked = value
        End Set
    End Property

#End Region

#Region "Execute"

    ''' <summary>
    ''' First of ten 16x16 images in the "Execute" category for edit commands such as delete, add,
    ''' edit, set as default and copy.
    ''' </summary>
    Private _img_Execute_Delete As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Löschen' aus.")>
    Public Property img_Execute_Delete() As Image
        Get
            Return Me._img_Execute_Delete
        End Get
        Set(ByVal value As Image)
            Me._img_Execute_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Generic 'add' image. The five communication-specific add images below have their own fields
    ''' and do not fall back to this one.
    ''' </summary>
    Private _img_Execute_Add As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Neueingabe' aus.")>
    Public Property img_Execute_Add() As Image
        Get
            Return Me._img_Execute_Add
        End Get
        Set(ByVal value As Image)
            Me._img_Execute_Add = value
        End Set
    End Property

    ''' <summary>
    ''' This setter is written Set(value As Image) without ByVal. In Visual Basic parameters default
    ''' to ByVal, so it behaves exactly like the ByVal setters elsewhere.
    ''' </summary>
    Private _img_Execute_Add_Phone As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Neueingabe - Kommunikation Telefon' aus.")>
    Public Property img_Execute_Add_Phone() As Image
        Get
            Return Me._img_Execute_Add_Phone
        End Get
        Set(value As Image)
            Me._img_Execute_Add_Phone = value
        End Set
    End Property

    ''' <summary>
    ''' Add image for the Handy (mobile phone) communication type, alongside Phone, Fax, Mail and
    ''' Internet.
    ''' </summary>
    Private _img_Execute_Add_Handy As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Neueingabe - Kommunikation Handy' aus.")>
    Public Property img_Execute_Add_Handy() As Image
        Get
            Return Me._img_Execute_Add_Handy
        End Get
        Set(value As Image)
            Me._img_Execute_Add_Handy = value
        End Set
    End Property

    ''' <summary>
    ''' Add image for the fax communication type.
    ''' </summary>
    Private _img_Execute_Add_Fax As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Neueingabe - Kommunikation Telefax' aus.")>
    Public Property img_Execute_Add_Fax() As Image
        Get
            Return Me._img_Execute_Add_Fax
        End Get
        Set(value As Image)
            Me._img_Execute_Add_Fax = value
        End Set
    End Property

    ''' <summary>
    ''' Add image for the e-mail communication type; it is separate from the 16x16 img_File_Mail
    ''' file-format image.
    ''' </summary>
    Private _img_Execute_Add_Mail As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Neueingabe - Kommunikation E-Mail' aus.")>
    Public Property img_Execute_Add_Mail() As Image
        Get
            Return Me._img_Execute_Add_Mail
        End Get
        Set(value As Image)
            Me._img_Execute_Add_Mail = value
        End Set
    End Property

    ''' <summary>
    ''' Add image for the internet communication type, last of the five communication add images.
    ''' </summary>
    Private _img_Execute_Add_Internet As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Neueingabe - Kommunikation Internet' aus.")>
    Public Property img_Execute_Add_Internet() As Image
        Get
            Return Me._img_Execute_Add_Internet
        End Get
        Set(value As Image)
            Me._img_Execute_Add_Internet = value
        End Set
    End Property

    ''' <summary>
    ''' Image for the change (edit) command; the setter goes back to the explicit ByVal form.
    ''' </summary>
    Private _img_Execute_Edit As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Ändern (Bearbeiten)' aus.")>
    Public Property img_Execute_Edit() As Image
        Get
            Return Me._img_Execute_Edit
        End Get
        Set(ByVal value As Image)
            Me._img_Execute_Edit = value
        End Set
    End Property

    ''' <summary>
    ''' Image for the 'set as default' command.
    ''' </summary>
    Private _img_Execute_Standard As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Bearbeitung - Als Standard definieren' aus.")>
    Public Property img_Execute_Standard() As Image
        Get
            Return Me._img_Execute_Standard
        End Get
        Set(ByVal value As Image)
            Me._img_Execute_Standard = value
        End Set
    End Property

    ''' <summary>
    ''' Image for the copy command, the tenth and last entry in the Execute category.
    ''' </summary>
    Private _img_Execute_Copy As Image
    <System.ComponentModel.Category("Execute")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'kopieren' aus.")>
    Public Property img_Execute_Copy() As Image
        Get
            Return Me._img_Execute_Copy
        End Get
        Set(ByVal value As Image)
            Me._img_Execute_Copy = value
        End Set
    End Property

#End Region

#Region "Other"

    ''' <summary>
    ''' Only property in the "Other" category. Its description, unlike nearly all the others, gives
    ''' no pixel size, so the expected dimensions are not stated anywhere here. The property name is
    ''' used as it stands.
    ''' </summary>
    Private _Img_PaperClick As Image
    <System.ComponentModel.Category("Other")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon  für 'Büroklammer' aus.")>
    Public Property Img_PaperClick() As Image
        Get
            Return Me._Img_PaperClick
        End Get
        Set(ByVal value As Image)
            Me._Img_PaperClick = value
        End Set
    End Property

#End Region

#End Region

#Region "Notification"

    ''' <summary>
    ''' The Notification region sits inside Properties but outside Icons. Its properties are
    ''' declared without the empty parentheses used above, which in Visual Basic makes no difference
    ''' to callers.
    ''' </summary>
    Private _Img_Notification_Favorite As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Favorit' aus.")>
    Public Property Img_Notification_Favorite As Image
        Get
            ' Returns the notification-bar favourite image, or Nothing if unset.
            Return Me._Img_Notification_Favorite
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_Favorite = value
        End Set
    End Property

    ''' <summary>
    ''' Favourite image for the case where no icon is present (the Generic type). It is stored
    ''' separately from the main favourite image, and neither one replaces the other.
    ''' </summary>
    Private _Img_Notification_Favorite_Type_Generic As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Favorit - Kein Icons vorhanden' aus.")>
    Public Property Img_Notification_Favorite_Type_Generic As Image
        Get
            Return Me._Img_Notification_Favorite_Type_Generic
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_Favorite_Type_Generic = value
        End Set
    End Property

    ''' <summary>
    ''' Favourite image for the 'please choose' (Select) type.
    ''' </summary>
    Private _Img_Notification_Favorite_Type_Select As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Favorit - Bitte wählen' aus.")>
    Public Property Img_Notification_Favorite_Type_Select As Image
        Get
            Return Me._Img_Notification_Favorite_Type_Select
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_Favorite_Type_Select = value
        End Set
    End Property

    ''' <summary>
    ''' First of three Messages states: None (not available), Active and Inactive. The three fields
    ''' are independent, so setting one leaves the others as they were.
    ''' </summary>
    Private _Img_Notification_Messages_None As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Nachrichten - Nicht verfügbar' aus.")>
    Public Property Img_Notification_Messages_None As Image
        Get
            Return Me._Img_Notification_Messages_None
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_Messages_None = value
        End Set
    End Property

    ''' <summary>
    ''' Messages image for the active state.
    ''' </summary>
    Private _Img_Notification_Messages_Active As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Nachrichten - Aktiv' aus.")>
    Public Property Img_Notification_Messages_Active As Image
        Get
            Return Me._Img_Notification_Messages_Active
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_Messages_Active = value
        End Set
    End Property

    ''' <summary>
    ''' Messages image for the inactive state, the third of the three.
    ''' </summary>
    Private _Img_Notification_Messages_Inactive As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Nachrichten - Inaktiv' aus.")>
    Public Property Img_Notification_Messages_Inactive As Image
        Get
            Return Me._Img_Notification_Messages_Inactive
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_Messages_Inactive = value
        End Set
    End Property

    ''' <summary>
    ''' KanBan image for the not-available state. KanBan has only None and Active; unlike Messages,
    ''' there is no Inactive property.
    ''' </summary>
    Private _Img_Notification_KanBan_None As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'KanBan - Nicht verfügbar' aus.")>
    Public Property Img_Notification_KanBan_None As Image
        Get
            Return Me._Img_Notification_KanBan_None
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_KanBan_None = value
        End Set
    End Property

    ''' <summary>
    ''' KanBan image for the active state, the last property in this class. Like every field here,
    ''' it stays Nothing until assigned.
    ''' </summary>
    Private _Img_Notification_KanBan_Active As Image
    <System.ComponentModel.Category("Notification")>
    <System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'KanBan - Aktiv' aus.")>
    Public Property Img_Notification_KanBan_Active As Image
        Get
            Return Me._Img_Notification_KanBan_Active
        End Get
        Set(ByVal value As Image)
            Me._Img_Notification_KanBan_Active = value
        End Set
    End Property

#End Region

#End Region

End Class
