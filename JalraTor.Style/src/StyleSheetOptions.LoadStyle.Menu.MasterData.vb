' Provides the shared style instance, works out which folder the style file is read from, checks
' whether the code is running inside the Visual Studio process, and declares the image slots for
' menu and shop entries. LoadStyle calls getStypePath, which starts at the application's
' Setup\CSBin\CsStyle folder and may add a subfolder chosen by the contents of
' StyleIndividual.ini. It then passes the full CsStyle.csstyle path to Load. The shared CSStyle
' property is only a storage slot and nothing here fills it, so a loaded instance reaches it only
' when a caller assigns it. The image properties are plain auto-properties whose Category and
' Description attributes group and label them in a property grid.
Imports System.ComponentModel

Partial Public Class StyleSheetOptions

#Region "Eigenschaften-Fenster-Style-Funktionen"
    ''' <summary>
    ''' Backing field for the one style instance shared across the whole process; it stays Nothing
    ''' until some caller assigns CSStyle.
    ''' </summary>
    Private Shared _CSStyle As StyleSheetOptions
    Public Shared Property CSStyle As StyleSheetOptions
        Get
            Return _CSStyle
        End Get
        Set(value As StyleSheetOptions)
            _CSStyle = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the full style file path from getStypePath and returns whatever Load produces for it;
    ''' the result is not stored in CSStyle, so callers that want it shared must assign it
    ''' themselves.
    ''' </summary>
    Public Shared Function LoadStyle() As StyleSheetOptions
        Return Load(getStypePath() & "\CsStyle.csstyle")
    End Function

    ''' <summary>
    ''' Resolves the style folder on every call by reading the disk again, with no caching, so a
    ''' change to StyleIndividual.ini takes effect on the next call.
    ''' </summary>
    Public Shared Function getStypePath() As String
        ' Base folder under the executable's startup directory, joined with backslashes, so the
        ' result is a Windows-style path.
        Dim sPath As String = Application.StartupPath & "\Setup\CSBin\CsStyle"
        ' Without the ini file the base folder is returned unchanged, and LoadStyle then reads
        ' Setup\CSBin\CsStyle\CsStyle.csstyle.
        If IO.File.Exists(sPath & "\StyleIndividual.ini") Then
            ' Reads the entire file as one string using Encoding.Default; declaring it as Object
            ' makes the Select Case below compare it through late binding.
            Dim sContent As Object = IO.File.ReadAllText(sPath & "\StyleIndividual.ini", System.Text.Encoding.Default)
            ' The whole file text is matched, not just its first line, so a trailing line break or
            ' space makes neither case match and the base folder is kept.
            Select Case sContent
                ' This exact content selects the individual style subfolder added below.
                Case "0091029A"
                    sPath &= "\CSStyle_Individual_DORLAZA"
                ' Content of exactly "black" adds the CSStyle_Black subfolder, so LoadStyle reads
                ' Setup\CSBin\CsStyle\CSStyle_Black\CsStyle.csstyle.
                Case "black"
                    sPath &= "\CSStyle_Black"
            End Select
        End If
        ' Any other content, including an empty file, falls through with no Case Else and returns
        ' the base folder.
        Return sPath
    End Function
#End Region

#Region "Eigenschaften-Fenster-Designer-Abfragen-Funktionen"
    ''' <summary>
    ''' Declared as an instance method, but it reads no instance state and checks only the current
    ''' process.
    ''' </summary>
    Public Function IsInDesigner() As Boolean
        Dim prcs As Process
        prcs = Process.GetCurrentProcess
        ' Sets the function's return value through its name; lowercasing and trimming make a name
        ' such as " DevEnv" count as true.
        IsInDesigner = (prcs.ProcessName.ToLower.Trim = "devenv")
        ' Releases the process handle after the Boolean has been captured, so disposing does not
        ' affect the result.
        prcs.Dispose()
    End Function
#End Region

#Region "Eigenschaften-Fenster-Bilder"
    ''' <summary>
    ''' The only image in the Shop category and the only one with a 64x64 size hint; nothing here
    ''' checks or resizes the image, so the size in the description is only guidance.
    ''' </summary>
    <Category("Shop")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Shop - kein Shop vorhanden' aus.")>
    Public Property img_menu_Shop_NoShop As Image

    ''' <summary>
    ''' Every image slot from here on shares the Menu category, so a property grid lists them
    ''' together; as auto-properties they start as Nothing, so code that draws them must allow for a
    ''' missing image.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Kunde' aus.")>
    Public Property img_menu_MasterData_Customer As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Lieferant' aus.")>
    Public Property img_menu_MasterData_Distributor As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Vertreter' aus.")>
    Public Property img_menu_MasterData_Agent As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Verband' aus.")>
    Public Property img_menu_MasterData_Association As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Mitarbeiter' aus.")>
    Public Property img_menu_MasterData_User As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Hersteller' aus.")>
    Public Property img_menu_MasterData_Producer As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Objekt' aus.")>
    Public Property img_menu_MasterData_Object As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Artikel' aus.")>
    Public Property img_menu_MasterData_Article As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Artikel - Schnellerfassung' aus.")>
    Public Property img_menu_MasterData_ArticleInput As Image

    ''' <summary>
    ''' Several of the following slots reuse the generic 'Stammdaten' description, so in the grid
    ''' they can be told apart only by property name.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_Search_Main As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_Search_Article As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Externe Ereigniseingabe' aus.")>
    Public Property img_menu_MasterData_EventExtern As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten - Belegeingabe - Bestellung' aus.")>
    Public Property img_menu_MasterData_DocumentExtern_Booking As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_DocumentExtern_Billing As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_DocumentExtern_CommercialAgency As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten Shop - Kunden-Login' aus.")>
    Public Property img_menu_MasterData_Shop_CustomerLogin As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten Shop - Warenkorb' aus.")>
    Public Property img_menu_MasterData_Shop_ShoppingCart As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten CTI' aus.")>
    Public Property img_menu_MasterData_CTI As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_CallList As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Stammdaten' aus.")>
    Public Property img_menu_MasterData_MakeCall As Image

    ''' <summary>
    ''' Printing menu images start here; the property names, not the descriptions, identify which
    ''' menu entry each image belongs to.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken' aus.")>
    Public Property img_menu_Report_Main As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Stammsatz-Listen' aus.")>
    Public Property img_menu_Report_LabelMain As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Stammsatz-Etiketten' aus.")>
    Public Property img_menu_Report_Action As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Aktions-Listen' aus.")>
    Public Property img_menu_Report_DocumentReport As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Beleg-Listen' aus.")>
    Public Property img_menu_Report_Document As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Belege' aus.")>
    Public Property img_menu_Report_DunningLetter As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Beleg-Etiketten' aus.")>
    Public Property img_menu_Report_LabelDocument As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Provisions-Listen' aus.")>
    Public Property img_menu_Report_ProvisionReport As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Konstanten-Listen' aus.")>
    Public Property img_menu_Report_Constant As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Konstanten-Etiketten' aus.")>
    Public Property img_menu_Report_LabelConstant As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Vertrags-Listen' aus.")>
    Public Property img_menu_Report_MainAgreement As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Termin-Listen' aus.")>
    Public Property img_menu_Report_Meeting As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Artikel Buchungslisten' aus.")>
    Public Property img_menu_Report_ArticleBooking As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Kassenabschlag' aus.")>
    Public Property img_menu_Report_CashRegisterReport As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Drucken - Kassenbon' aus.")>
    Public Property img_menu_Report_CashRegister As Image

    ''' <summary>
    ''' Text-processing and newsletter slots follow the same pattern: an unvalidated Image with a
    ''' 16x16 size hint.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Textverarbeitung' aus.")>
    Public Property img_menu_TextProcessing_Main As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Newsletter-Übergabe' aus.")>
    Public Property img_menu_Newsletter_Main As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Newsletter-Protokoll' aus.")>
    Public Property img_menu_Newsletter_Protocol As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Newsletter- Fortlaufende Änderung bei Komunikationsdaten für Newsletterversand' aus.")>
    Public Property img_menu_Newsletter_RunningChanges_NewsletterDistribution As Image

    ''' <summary>
    ''' Settings-menu images start here, beginning with licence and workflow entries.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Lizenzdaten' aus.")>
    Public Property img_menu_BaseSetting_Licence As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Workflow' aus.")>
    Public Property img_menu_BaseSetting_Workflow As Image

    ''' <summary>
    ''' The constants and main-type slots below follow a naming scheme in which each extra name
    ''' segment adds one level to the menu path shown in the description.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Anrede' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_Salutation As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Ereignis-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_EventType As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Kommunikations-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_CommunicationType As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Partner-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_ContactPersonType As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Waren-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_ProductType As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Mengeneinheit' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_QuantityUnit As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Haupt-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainType As Image

    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Haupt-Art Artikel Rabatt' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance As Image

    ''' <summary>
    ''' Last image slot in this part of the class; a new slot needs only another attributed
    ''' auto-property, because nothing here lists or enumerates the slots.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Haupt-Art Artikel Agenturprovision' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency As Image
#End Region

End Class
