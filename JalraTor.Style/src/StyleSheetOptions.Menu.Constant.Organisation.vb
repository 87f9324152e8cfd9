Imports System.ComponentModel
Imports System.Text.Encoding

Partial Public Class StyleSheetOptions


#Region "Konstanten - Stammsatz-Arten - Haupt-Art Artikel - Vertreterprovision"
    ''' <summary>
    ''' Each region has the same shape: a private backing field (Dim at class level is private
    ''' in Visual Basic), then a public Image property with a plain getter and setter. The
    ''' region title, the menu path quoted in the description and the property name should name
    ''' the same settings entry. A new entry should copy the whole pattern, so that it shows up
    ''' in the grid with the same category and hint.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent As Image

    ''' <summary>
    ''' The Category attribute puts this entry in the "Menu" group of a property grid. The
    ''' Description attribute is the help text the grid shows when the entry is selected. There
    ''' is no display-name attribute, so the grid shows the property name itself. Renaming the
    ''' property therefore changes the visible label and breaks any code that refers to it by
    ''' name. All entries in this file share the "Menu" category, so with the grid's default
    ''' sorting they appear alphabetically by property name, not in the order of the regions.
    ''' </summary>
    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Haupt-Art Artikel Vertreterprovision' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent() As Image
        Get
            ' This returns Nothing until the property is set, because a class-level Image
            ' field starts as Nothing. Code that draws a menu entry from any of these
            ' properties must allow for a missing icon.
            Return _img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent
        End Get
        Set(ByVal value As Image)
            ' The setter keeps exactly the reference it is given, with no check of size,
            ' format or Nothing. The 16x16 size appears only in the description text, so a
            ' larger image is stored as it is. Replacing the value drops the reference to the
            ' earlier image without disposing it, so whoever created that image still decides
            ' when it is released. Every setter below follows this same rule.
            _img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent = value
        End Set
    End Property
#End Region

#Region "Konstanten - Stammsatz-Arten - Sortiment"
    ''' <summary>
    ''' Assortment sits directly under MainTypes in its name, without the MainTypeArticle level that
    ''' the article-provision entry above carries, even though both region titles start with
    ''' Stammsatz-Arten. To match a grid label to a menu entry, compare the property names, because
    ''' the region titles and names do not follow the same levels.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_MainTypes_Assortment As Image

    ''' <summary>
    ''' The grid groups entries by the exact Category text. A variant such as "menu" or "Menü" would
    ''' put this one entry in a second group of its own, apart from all the others in this file.
    ''' </summary>
    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Sortiment' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_Assortment() As Image
        Get
            ' The getter has no lazy loading, fallback image or side effect; it only reads the
            ' field. A property grid reads every value of a category each time it draws, so these
            ' reads can run often without changing any state.
            Return _img_menu_BaseSetting_Constant_MainTypes_Assortment
        End Get
        Set(ByVal value As Image)
            ' Assigning Nothing clears the icon, and the next read returns Nothing, as it did
            ' before the first assignment. No flag records whether a value was ever set, so a
            ' cleared entry and an untouched entry look the same to callers.
            _img_menu_BaseSetting_Constant_MainTypes_Assortment = value
        End Set
    End Property
#End Region

#Region "Konstanten - Stammsatz-Arten - Focus-Boni"
    ''' <summary>
    ''' FocusBoni is kept as it stands in the name, so the grid label reads FocusBoni. A search that
    ''' uses another spelling will not find the entry.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_MainTypes_FocusBoni As Image

    ''' <summary>
    ''' Attribute arguments in Visual Basic must be constant expressions. The help text therefore
    ''' cannot be built at run time from the region title or swapped per language through this
    ''' attribute; it is fixed when the code is compiled.
    ''' </summary>
    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Focus-Boni' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_FocusBoni() As Image
        Get
            ' The caller gets back the same Image object the field holds, because the getter
            ' returns the field directly and calls no Clone. If a caller disposes the image
            ' through this reference, the field still points at the disposed object, and every
            ' later read returns it.
            Return _img_menu_BaseSetting_Constant_MainTypes_FocusBoni
        End Get
        Set(ByVal value As Image)
            ' Storing an object reference is a single atomic write in .NET, so a reader on another
            ' thread sees either the old image or the new one. There is no lock, though, so when
            ' two writers race, whichever store runs last wins.
            _img_menu_BaseSetting_Constant_MainTypes_FocusBoni = value
        End Set
    End Property
#End Region

#Region "Konstanten - Stammsatz-Arten - Partner"
    ''' <summary>
    ''' Partner, PartnerMailTemplate and PartnerPackage share one name prefix. In alphabetical order
    ''' the bare Partner entry comes first, because a name that is a full prefix of another sorts
    ''' before it.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_MainTypes_Partner As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Partner' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_Partner() As Image
        Get
            Return _img_menu_BaseSetting_Constant_MainTypes_Partner
        End Get
        Set(ByVal value As Image)
            ' The setter raises no change event. A grid that made the edit re-reads the value
            ' itself, but any other view still holding the earlier image is not told that the
            ' entry has changed.
            _img_menu_BaseSetting_Constant_MainTypes_Partner = value
        End Set
    End Property
#End Region

#Region "Konstanten - Stammsatz-Arten - Partner Mailvorlagen"
    ''' <summary>
    ''' This field and PartnerPackage below are children of Partner by name only. Nothing in the
    ''' code links them, so setting the Partner icon leaves these two unset until each is assigned.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_MainTypes_PartnerMailTemplate As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Partner Mailvorlagen' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_PartnerMailTemplate() As Image
        Get
            Return _img_menu_BaseSetting_Constant_MainTypes_PartnerMailTemplate
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_MainTypes_PartnerMailTemplate = value
        End Set
    End Property
#End Region

#Region "Konstanten - Stammsatz-Arten - Partner Pakete"
    ''' <summary>
    ''' MailTemplate sorts before Package because M comes before P. For these two entries the region
    ''' order and the grid order agree, which is not true everywhere in this file.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_MainTypes_PartnerPackage As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Stammsatz-Arten - Partner Pakete' aus.")>
    Public Property img_menu_BaseSetting_Constant_MainTypes_PartnerPackage() As Image
        Get
            Return _img_menu_BaseSetting_Constant_MainTypes_PartnerPackage
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_MainTypes_PartnerPackage = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten"
    ''' <summary>
    ''' From here the entries cover the organisation types under constants. Each one is
    ''' independent: setting one icon never changes another.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes As Image

    ''' <summary>
    ''' The parent name is a prefix of every child name in this group, so it sorts first among them.
    ''' For example, img_menu_BaseSetting_Constant_OrganisationTypes comes before
    ''' img_menu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate, which starts with the same
    ''' characters and then continues.
    ''' </summary>
    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes() As Image
        Get
            ' Code that shows a parent menu entry reads only this property. It does not fall back
            ' to a child icon, and no child falls back to this one.
            Return _img_menu_BaseSetting_Constant_OrganisationTypes
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Beleg-Merkmal"
    ''' <summary>
    ''' DocumentNote and DocumentText are the same up to the letters N and T, and N sorts first. The
    ''' grid therefore keeps them side by side in the same order as these regions.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_DocumentNote As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Beleg-Merkmal' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_DocumentNote() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_DocumentNote
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_DocumentNote = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Beleg-Text"
    ''' <summary>
    ''' The Beleg-Text entry appears in the grid under DocumentText. The German term is found only
    ''' in the description, so someone reading the labels has to map the two themselves.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_DocumentText As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Beleg-Text' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_DocumentText() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_DocumentText
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_DocumentText = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Kommentar"
    ''' <summary>
    ''' Comment is not a Visual Basic keyword; comments start with an apostrophe or REM. The name
    ''' therefore needs no brackets, here or in code that calls the property.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_Comment As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Kommentar' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Comment() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_Comment
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_Comment = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Kostenstelle"
    ''' <summary>
    ''' The grid swaps the order of this entry and Container below. The names first differ at the
    ''' third letter after "Co": Container has n and CostCentre has s, and n sorts first, so
    ''' Container is listed above CostCentre.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_CostCentre As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Kostenstelle' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_CostCentre() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_CostCentre
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_CostCentre = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Container"
    ''' <summary>
    ''' Inserting a new region between existing ones changes only the source layout. Where the entry
    ''' appears in the grid is set by its property name.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_Container As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Container' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Container() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_Container
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_Container = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Liefer-Art"
    ''' <summary>
    ''' The grid shows this Liefer-Art entry as DeliveryCondition. Someone looking for the German
    ''' word among the grid labels will not see it there; it appears only in the help text below the
    ''' grid.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_DeliveryCondition As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Liefer-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_DeliveryCondition() As Image
        Get
            ' Within the organisation types, CustomsTariffNumber sorts between CostCentre and this
            ' entry. "Cu" follows "Co", and "Cu" comes before "De", so the three are listed
            ' Container, CostCentre, CustomsTariffNumber, DeliveryCondition.
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_DeliveryCondition
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_DeliveryCondition = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - MwSt.-Satz"
    ''' <summary>
    ''' SalesTax and SalesType match up to "SalesT" and then differ with a and y, so SalesTax sorts
    ''' first. Saison sorts before both because its i comes before the l of Sales. The grid order is
    ''' Project, Saison, SalesTax, SalesType, while these regions put SalesTax ahead of Project.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_SalesTax As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - MwSt.-Satz' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_SalesTax() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_SalesTax
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_SalesTax = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Projekt"
    ''' <summary>
    ''' This field, like every other, is an instance member. Each StyleSheetOptions object holds its
    ''' own set of icons, so two style sheets can show different images for the same menu entry.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_Project As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Projekt' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Project() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_Project
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_Project = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Saison"
    ''' <summary>
    ''' Saison is kept in this form in the name. Any lookup by string, for example through
    ''' reflection, has to use exactly this spelling.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_Saison As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Saison' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Saison() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_Saison
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_Saison = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Verkaufs-Art"
    ''' <summary>
    ''' SalesType ends the Sales pair, as worked out above. Sorting happens after the grid reads the
    ''' names, so this region's position in the source does not affect it.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_SalesType As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Verkaufs-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_SalesType() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_SalesType
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_SalesType = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Verkaufshilfen"
    ''' <summary>
    ''' Verkaufshilfen appears in the grid as HelpForSale. Because H sorts between F and M, it is
    ''' listed after FASAccount and before MaterialGroup, well away from the Sales entries it
    ''' relates to by topic.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_HelpForSale As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Verkaufshilfen' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_HelpForSale() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_HelpForSale
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_HelpForSale = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Versand-Art"
    ''' <summary>
    ''' Dispatch sorts before DocumentNote because i comes before o. Although its region is near the
    ''' end of the group, the grid shows it near the top, after the C entries.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_Dispatch As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Versand-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_Dispatch() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_Dispatch
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_Dispatch = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Warengruppe"
    ''' <summary>
    ''' MaterialGroup follows HelpForSale and comes before PaymentPractice in the grid, because H, M
    ''' and P are in alphabetical order.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_MaterialGroup As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Warengruppe' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_MaterialGroup() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_MaterialGroup
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_MaterialGroup = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Zahlung-Art"
    ''' <summary>
    ''' Each region repeats the same three parts: field, attributes and property. A new entry copied
    ''' from this one must rename the field, the property and all four field references in the
    ''' getter and setter. If the getter or setter still used the old field name, two properties
    ''' would share one icon.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_PaymentPractice As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Zahlung-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_PaymentPractice() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_PaymentPractice
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_PaymentPractice = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Zolltarifnummer"
    ''' <summary>
    ''' CustomsTariffNumber is the longest name among the organisation types. It still sorts only by
    ''' its leading letters, as in the Cu example above.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Zolltarifnummer' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - FiBu-Konten"
    ''' <summary>
    ''' FASAccount is used as it stands. Its first letter F puts it after the D entries and before
    ''' HelpForSale.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_FASAccount As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - FiBu-Konten' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_FASAccount() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_FASAccount
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_FASAccount = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Arten - Gutschein-Vorlage"
    ''' <summary>
    ''' BonusBoilerplate, the last region of this group, sorts first among its children because it
    ''' begins with B. Note the lower-case p in Boilerplate here; the general group below spells it
    ''' BoilerPlate.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Arten - Gutschein-Vorlage' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate = value
        End Set
    End Property
#End Region


#Region "Konstanten - Organisations-Allgemein"
    ''' <summary>
    ''' This is the parent entry for general organisation data. Its icon is separate from the
    ''' icons of its child entries, so each child needs its own image.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral As Image

    ''' <summary>
    ''' The general group sorts before the legal group and the types group, because G comes before L
    ''' and L before T in General, Legitimate and Types. All three come after the MainTypes entries,
    ''' because M comes before O.
    ''' </summary>
    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Abteilung"
    ''' <summary>
    ''' Department follows BoilerPlate among the general children, because B comes before D. In the
    ''' grid it is listed second, though its region comes first.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Department As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Abteilung' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Department() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Department
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Department = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Branche"
    ''' <summary>
    ''' Trade sorts near the end of the general children, between Tour and Variant, because "Tr"
    ''' follows "To".
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Trade As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Branche' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Trade() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Trade
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Trade = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Funktion"
    ''' <summary>
    ''' Function is a Visual Basic keyword, but it is only part of a longer identifier here, so no
    ''' brackets are needed. A property named just Function would have to be declared and called as
    ''' [Function].
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Function As Image


    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Funktion' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Function() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Function
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Function = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Gruppe"
    ''' <summary>
    ''' Group sorts before HolidayGroup because G comes before H. The two are not next to each other
    ''' in the regions, but they are next to each other in the grid.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Group As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Gruppe' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Group() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Group
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Group = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Lager"
    ''' <summary>
    ''' Stock follows Status in the grid. The names first differ at the third letter, a in Status
    ''' and o in Stock, and a sorts first. Selection comes before both, because e comes before t.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Stock As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Lager' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Stock() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Stock
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Stock = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Selektion"
    ''' <summary>
    ''' Selection is a plain image holder like the others. Nothing here ties it to a selection
    ''' feature beyond its name and description.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Selection As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Selektion' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Selection() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Selection
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Selection = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Sondertag-Gruppe"
    ''' <summary>
    ''' HolidayGroup carries the Sondertag-Gruppe entry. The grid label and the German menu text do
    ''' not share a word, so the description is the only link between them.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_HolidayGroup As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Sondertag-Gruppe' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_HolidayGroup() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_HolidayGroup
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_HolidayGroup = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Hintergrundbild"
    ''' <summary>
    ''' The description asks for a 16x16 picture, so this property holds the menu icon of the entry
    ''' for background images. It is not a print background itself, and a full-size background image
    ''' set here would still be stored as given.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Hintergrundbild' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Textbaustein"
    ''' <summary>
    ''' Identifiers in Visual Basic ignore case, so BoilerPlate and Boilerplate compile alike in
    ''' direct calls. A string lookup such as Type.GetProperty matches case by default, however, so
    ''' a name built with the other casing finds nothing.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_BoilerPlate As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Textbaustein' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_BoilerPlate() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_BoilerPlate
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_BoilerPlate = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Tour"
    ''' <summary>
    ''' Tour sorts before Trade because o comes before r. TicketType comes just before Tour, because
    ''' i comes before o.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Tour As Image


    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Tour' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Tour() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Tour
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Tour = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Varianten-Satz"
    ''' <summary>
    ''' Variant is a full prefix of VariantType, so Variant sorts first in the grid, though its
    ''' region follows this one.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_VariantType As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Varianten-Satz' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_VariantType() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_VariantType
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_VariantType = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Variante"
    ''' <summary>
    ''' Variant is a reserved word in Visual Basic, but it is used here only inside a longer
    ''' identifier, so the name needs no brackets.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Variant As Image


    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Variante' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Variant() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Variant
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Variant = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Newsletter Blacklist"
    ''' <summary>
    ''' NewsletterBlackList and NewsletterWhiteList sort next to each other, BlackList first because
    ''' B comes before W. No other general child name starts with N, so nothing comes between them.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Newsletter Blacklist' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Newsletter Whitelist"
    ''' <summary>
    ''' The white-list icon and the black-list icon are separate fields. Assigning the same Image
    ''' object to both makes them share one object, so disposing it through either property affects
    ''' both entries.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Newsletter Whitelist' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Ticket-Art"
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_TicketType As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Ticket-Art' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_TicketType() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_TicketType
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_TicketType = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Produktionsmittel"
    ''' <summary>
    ''' MeansOfProduction sorts after KanBanProcess and before NewsletterBlackList, because K, M and
    ''' N follow each other in the alphabet.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_MeansOfProduction As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Produktionsmittel' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_MeansOfProduction() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_MeansOfProduction
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_MeansOfProduction = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Arbeitsschritte"
    ''' <summary>
    ''' WorkSteps sorts last among the general children because no other name there starts with a
    ''' letter after W.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_WorkSteps As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Arbeitsschritte' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_WorkSteps() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_WorkSteps
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_WorkSteps = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - KanBan-Board"
    ''' <summary>
    ''' KanBanBoard and KanBanProcess match up to "KanBan", and B comes before P, so the board entry
    ''' is listed first, as in the regions.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanBoard As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - KanBan-Board' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanBoard() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanBoard
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanBoard = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - KanBan-Prozess"
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanProcess As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - KanBan-Prozess' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanProcess() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanProcess
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanProcess = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisations-Allgemein - Status"
    ''' <summary>
    ''' Status is the shortest child name in the general group. It sorts right after Selection and
    ''' before Stock.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationGeneral_Status As Image

    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisations-Allgemein - Status' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationGeneral_Status() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationGeneral_Status
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationGeneral_Status = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisation-Rechtlich"
    ''' <summary>
    ''' This is the parent entry for legal settings. Its property name uses
    ''' OrganisationLegitimate rather than the Organisations prefix of the other groups. Any
    ''' code that looks up these entries by name prefix has to use this spelling.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationLegitimate As Image

    ''' <summary>
    ''' The legal parent sorts between the general group and the types group, for the reasons worked
    ''' out above. Its only child in these regions, StandardBusinessConditions, follows it directly,
    ''' because the parent name is a prefix of the child name.
    ''' </summary>
    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate
        End Get
        Set(ByVal value As Image)
            _img_menu_BaseSetting_Constant_OrganisationLegitimate = value
        End Set
    End Property
#End Region

#Region "Konstanten - Organisation-Rechtlich - A.G.B."
    ''' <summary>
    ''' This backing field and the property that follows have the longest names in the file.
    ''' Code that builds these names from parts must produce StandardBusinessConditions exactly
    ''' as written here.
    ''' </summary>
    Dim _img_menu_BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions As Image


    ''' <summary>
    ''' The menu label A.G.B. contains periods, which a Visual Basic identifier cannot hold. That
    ''' label can therefore appear only in the description text, and the grid shows the English name
    ''' instead.
    ''' </summary>
    <Category("Menu"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Einstellungen - Konstanten - Organisation-Rechtlich - A.G.B.' aus.")>
    Public Property img_menu_BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions() As Image
        Get
            Return _img_menu_BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions
        End Get
        Set(ByVal value As Image)
            ' Like every setter above, this one stores the value without checks. After this region
            ' the class has no further member in this part, so a new legal entry goes in a new
            ' region of the same shape.
            _img_menu_BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions = value
        End Set
    End Property
#End Region

End Class
