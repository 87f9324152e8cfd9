' Holds one overridable, Menu-typed property for each item of the main menu's System 'Bearbeitung
' (Fortlaufend)' and 'Änderungen (Fortlaufend)' branches, as part of the partial LanguageOptions
' class. Each of the 44 properties only passes its value to and from its own backing field, with
' no validation, events or lazy creation, so whoever assigns a value decides what later reads
' return. Every property carries the same three System.ComponentModel attributes: Category groups
' them under "Global_Menu" in a PropertyGrid, Description supplies the German help text shown for
' the selected entry, and DesignerSerializationVisibility.Content makes designer serialization
' write the members of the Menu object instead of assigning the object itself. None of these
' properties has an Implements clause, so they are not the members that satisfy iLanguage_KanBan.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Category, Description and DesignerSerializationVisibility are metadata that designers and
    ''' property grids read through reflection; at run time they change nothing about how this
    ''' property stores or returns its value.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitung (Fortlaufend) - Auftragsrückstände zuweisen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningProcessing_OrderArrears As Menu
        Get
            ' Returns whatever the backing field holds at this moment, with no fallback instance,
            ' so a caller reading before any assignment must be ready for Nothing.
            Return _mnu_System_RunningProcessing_OrderArrears
        End Get
        Set(value As Menu)
            ' Stores the incoming value without any check: Nothing, or the very instance already
            ' held, is accepted and simply overwrites the field, and no change notification is
            ' raised.
            _mnu_System_RunningProcessing_OrderArrears = value
        End Set
    End Property

    ''' <summary>
    ''' The German Description text appears verbatim in a PropertyGrid help pane when this entry is
    ''' selected; editing it changes only that help text, never the menu caption the Menu object
    ''' carries.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitung (Fortlaufend) - Artikel-Inventur' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningProcessing_ArticleInventory As Menu
        Get
            ' Under Content serialization, designer-generated code calls this getter and then sets
            ' members on the returned object, so a live instance must be returned here for any of
            ' its values to be persisted.
            Return _mnu_System_RunningProcessing_ArticleInventory
        End Get
        Set(value As Menu)
            ' With Content serialization the designer restores values by setting members on the
            ' existing object rather than by calling this setter, so logic added here would not
            ' run during that restore.
            _mnu_System_RunningProcessing_ArticleInventory = value
        End Set
    End Property

    ''' <summary>
    ''' The _Input suffix stacks on the ArticleInventory name just as the Description path adds
    ''' 'Eingabe' below 'Artikel-Inventur', so nesting in the menu shows up as longer identifiers
    ''' rather than as nested objects.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitung (Fortlaufend) - Artikel-Inventur - Eingabe' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningProcessing_ArticleInventory_Input As Menu
        Get
            Return _mnu_System_RunningProcessing_ArticleInventory_Input
        End Get
        Set(value As Menu)
            _mnu_System_RunningProcessing_ArticleInventory_Input = value
        End Set
    End Property

    ''' <summary>
    ''' Overridable lets a derived class replace both accessors; an override that stores its value
    ''' elsewhere leaves this backing field untouched, so code reading the field directly would then
    ''' see a stale value.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitung (Fortlaufend) - Artikel-Inventur - Vorab-Inventur bearbeiten' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory As Menu
        Get
            ' Reading through the property instead of the field keeps any such override in effect
            ' for callers.
            Return _mnu_System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory
        End Get
        Set(value As Menu)
            _mnu_System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory = value
        End Set
    End Property

    ''' <summary>
    ''' Within the "Global_Menu" category a PropertyGrid sorts entries alphabetically by default, so
    ''' the order of declarations in this class does not decide the order users see them in.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitung (Fortlaufend) - Ereignis-Eintrag' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningProcessing_EventEntry As Menu
        Get
            Return _mnu_System_RunningProcessing_EventEntry
        End Get
        Set(value As Menu)
            _mnu_System_RunningProcessing_EventEntry = value
        End Set
    End Property

    ''' <summary>
    ''' This entry stands for the 'Änderungen (Fortlaufend)' submenu itself; the properties after it
    ''' share the RunningChanges prefix and describe items beneath that submenu.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend)' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges As Menu
        Get
            Return _mnu_System_RunningChanges
        End Get
        Set(value As Menu)
            ' Assigning a Menu here does not cascade to the child entries below; each child
            ' property keeps its own field and must be set on its own.
            _mnu_System_RunningChanges = value
        End Set
    End Property

    ''' <summary>
    ''' The Description path has four segments separated by " - " ('Hauptmenü', 'System',
    ''' 'Änderungen (Fortlaufend)', 'Markierungen setzen/entfernen'), so this item sits three levels
    ''' below the main menu.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Markierungen setzen/entfernen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Marking As Menu
        Get
            Return _mnu_System_RunningChanges_Marking
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Marking = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend)' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_ArticleInternetInfo As Menu
        Get
            Return _mnu_System_RunningChanges_ArticleInternetInfo
        End Get
        Set(value As Menu)
            ' Example trace: assigning menu A stores A, so the next read returns A; assigning
            ' Nothing afterwards makes the next read return Nothing, because nothing remembers the
            ' earlier value.
            _mnu_System_RunningChanges_ArticleInternetInfo = value
        End Set
    End Property

    ''' <summary>
    ''' From here on, several entries nest one level deeper under an 'Artikel' segment in their
    ''' Description paths, though their property names carry Article only for some of them.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Internet Texttransfer' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_ArticleInternetTextTransfer As Menu
        Get
            Return _mnu_System_RunningChanges_ArticleInternetTextTransfer
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_ArticleInternetTextTransfer = value
        End Set
    End Property

    ''' <summary>
    ''' Category, Description and serialization mode are repeated on every property because
    ''' attributes apply to a single member; leaving one off would drop that entry from the
    ''' "Global_Menu" group or change how it is serialized.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Skontofähig' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_AllowedForCashDiscount As Menu
        Get
            Return _mnu_System_RunningChanges_Article_AllowedForCashDiscount
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_AllowedForCashDiscount = value
        End Set
    End Property

    ''' <summary>
    ''' Reduction and addition eligibility are two separate properties with separate fields, so
    ''' changing the Menu for one of them leaves the other as it was.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Abschlagfähig' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_AllowedForReduction As Menu
        Get
            Return _mnu_System_RunningChanges_Article_AllowedForReduction
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_AllowedForReduction = value
        End Set
    End Property

    ''' <summary>
    ''' As with every other entry, the accessors here hold no logic beyond the single field access,
    ''' which keeps reads and writes free of side effects.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Zuschlagfähig' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_AllowedForAddition As Menu
        Get
            Return _mnu_System_RunningChanges_Article_AllowedForAddition
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_AllowedForAddition = value
        End Set
    End Property

    ''' <summary>
    ''' The Description path 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Preise' has
    ''' five segments, placing this item four levels below the main menu.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Preise' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_Price As Menu
        Get
            Return _mnu_System_RunningChanges_Article_Price
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_Price = value
        End Set
    End Property

    ''' <summary>
    ''' PriceToVariant is a sibling of Article_Price, not a child of it: its field is independent,
    ''' so assigning Article_Price does not fill this property.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Preise zu Artikel-Vartianten' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_PriceToVariant As Menu
        Get
            Return _mnu_System_RunningChanges_Article_PriceToVariant
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_PriceToVariant = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names a longer action than the property name does, so anyone searching for
    ''' this menu item by its German caption should search the Description strings rather than the
    ''' identifiers.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Über Umschlagsfaktor die bevorzugte Bestellmenge anpassen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_HandlingOfGoodsFactor As Menu
        Get
            Return _mnu_System_RunningChanges_Article_HandlingOfGoodsFactor
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_HandlingOfGoodsFactor = value
        End Set
    End Property

    ''' <summary>
    ''' SalesTax here belongs to the article branch; the similarly named CalculateSalesTax further
    ''' down is a separate entry directly under 'Änderungen (Fortlaufend)', with its own field.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - MwSt.-Satz' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_SalesTax As Menu
        Get
            Return _mnu_System_RunningChanges_Article_SalesTax
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter pattern is identical to its neighbours; a maintainer adding an entry
    ''' copies all three attributes together with a dedicated backing field so that no two
    ''' properties share storage.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Mengeneinheit' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_QuantityUnit As Menu
        Get
            Return _mnu_System_RunningChanges_Article_QuantityUnit
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_QuantityUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Public visibility means any code holding a LanguageOptions instance can read or replace this
    ''' Menu, not only the designer or the property grid.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Meldebestand' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_ReorderLevel As Menu
        Get
            Return _mnu_System_RunningChanges_Article_ReorderLevel
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_ReorderLevel = value
        End Set
    End Property

    ''' <summary>
    ''' As with the other article entries, the Description path ends in an 'Artikel' segment
    ''' followed by the item caption, here 'Bevorzugte Bestellmenge'.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Bevorzugte Bestellmenge' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_PreferentialOrderSize As Menu
        Get
            Return _mnu_System_RunningChanges_Article_PreferentialOrderSize
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_PreferentialOrderSize = value
        End Set
    End Property

    ''' <summary>
    ''' The trailing 0 is part of the identifier and matches the 'Lagerbestand auf 0' caption;
    ''' renaming the property would break callers and any serialized designer code that refers to it
    ''' by name.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Lagerbestand auf 0' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Article_SetInventoryTo0 As Menu
        Get
            ' Returns the stored Menu for this article entry, the last one in the file nested
            ' under 'Artikel'.
            Return _mnu_System_RunningChanges_Article_SetInventoryTo0
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Article_SetInventoryTo0 = value
        End Set
    End Property

    ''' <summary>
    ''' After the article entries the paths return to four segments, so MainMatchCode and the
    ''' entries that follow are direct children of 'Änderungen (Fortlaufend)'.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Matchcode' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_MainMatchCode As Menu
        Get
            Return _mnu_System_RunningChanges_MainMatchCode
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_MainMatchCode = value
        End Set
    End Property

    ''' <summary>
    ''' The description ends in 'Haupt-Art', and the following descriptions for payment, delivery,
    ''' dispatch and document types use the same '-Art' form, each backed by its own property.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Haupt-Art' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_MainType As Menu
        Get
            Return _mnu_System_RunningChanges_MainType
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_MainType = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Zahlung-Art' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_PaymentPractice As Menu
        Get
            Return _mnu_System_RunningChanges_PaymentPractice
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' The Description calls this entry 'Liefer-Art' while the property is named DeliveryCondition;
    ''' code locates it by the identifier, and the grid help pane shows the German text.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Liefer-Art' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_DeliveryCondition As Menu
        Get
            Return _mnu_System_RunningChanges_DeliveryCondition
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_DeliveryCondition = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Versand-Art' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Dispatch As Menu
        Get
            Return _mnu_System_RunningChanges_Dispatch
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Dispatch = value
        End Set
    End Property

    ''' <summary>
    ''' The Description 'Beleg-Art' sits on a property named DocumentNote; the German caption is
    ''' what a grid user reads, and the identifier is what code binds to.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Beleg-Art' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_DocumentNote As Menu
        Get
            Return _mnu_System_RunningChanges_DocumentNote
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Group, Trade, Function, Department, Tour and Category form a run of single-level
    ''' classification entries, each a plain field-backed Menu with no link to the others.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Gruppe' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Group As Menu
        Get
            Return _mnu_System_RunningChanges_Group
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Group = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Branche' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Trade As Menu
        Get
            Return _mnu_System_RunningChanges_Trade
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Trade = value
        End Set
    End Property

    ''' <summary>
    ''' Naming an entry Function is allowed because VB resolves the keyword here as part of the
    ''' longer identifier mnu_System_RunningChanges_Function.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Funktion' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Function As Menu
        Get
            Return _mnu_System_RunningChanges_Function
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Function = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Abteilung' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Department As Menu
        Get
            Return _mnu_System_RunningChanges_Department
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Department = value
        End Set
    End Property

    ''' <summary>
    ''' Each assignment replaces only this field; no collection of menus is kept, so enumerating all
    ''' entries would require reading each property by name.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Tour' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Tour As Menu
        Get
            Return _mnu_System_RunningChanges_Tour
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Tour = value
        End Set
    End Property

    ''' <summary>
    ''' This Category entry lives directly under 'Änderungen (Fortlaufend)'; the two Category
    ''' properties further down are separate entries under the customer distributor and customer
    ''' agent items.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Kategorie' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Category As Menu
        Get
            Return _mnu_System_RunningChanges_Category
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Category = value
        End Set
    End Property

    ''' <summary>
    ''' The Description caption 'Mahnen' maps to the property name ToDun; the Category attribute is
    ''' the same as on every other entry, so it appears in the same grid group.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Mahnen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_ToDun As Menu
        Get
            Return _mnu_System_RunningChanges_ToDun
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_ToDun = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - MwSt. berechnen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CalculateSalesTax As Menu
        Get
            Return _mnu_System_RunningChanges_CalculateSalesTax
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_CalculateSalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' The Description path ends in 'Selektion', and like its neighbours this entry only carries a
    ''' Menu value; no selection logic runs in these accessors.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Selektion' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Selection As Menu
        Get
            Return _mnu_System_RunningChanges_Selection
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_Selection = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Ereignis-Art' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_EventType As Menu
        Get
            Return _mnu_System_RunningChanges_EventType
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_EventType = value
        End Set
    End Property

    ''' <summary>
    ''' The 'Aktenkoffer-Verzeichnisse' entry stores its Menu like the rest; no path or folder
    ''' handling happens in this class.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Aktenkoffer-Verzeichnisse' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_BriefCaseFolder As Menu
        Get
            Return _mnu_System_RunningChanges_BriefCaseFolder
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_BriefCaseFolder = value
        End Set
    End Property

    ''' <summary>
    ''' CustomerDistributor heads a small group: the _Category and _Standard properties that follow
    ''' extend its name and its Description path, yet each keeps an independent value.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Lieferant des Kunden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerDistributor As Menu
        Get
            Return _mnu_System_RunningChanges_CustomerDistributor
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_CustomerDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' Setting CustomerDistributor does not create or fill this nested Category entry; a caller
    ''' that needs both must assign both.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Kategorie unter Lieferant des Kunden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerDistributor_Category As Menu
        Get
            Return _mnu_System_RunningChanges_CustomerDistributor_Category
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_CustomerDistributor_Category = value
        End Set
    End Property

    ''' <summary>
    ''' The '_Standard' suffix matches 'als Standard definieren' in the Description; the same suffix
    ''' pattern appears again under CustomerAgent.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Lieferant des Kunden als Standard definieren' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerDistributor_Standard As Menu
        Get
            Return _mnu_System_RunningChanges_CustomerDistributor_Standard
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_CustomerDistributor_Standard = value
        End Set
    End Property

    ''' <summary>
    ''' CustomerAgent repeats the distributor layout: one entry for the item itself, then _Category
    ''' and _Standard entries named after it.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Vertreter des Kunden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerAgent As Menu
        Get
            Return _mnu_System_RunningChanges_CustomerAgent
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_CustomerAgent = value
        End Set
    End Property

    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Kategorie unter Vertreter des Kunden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerAgent_Category As Menu
        Get
            Return _mnu_System_RunningChanges_CustomerAgent_Category
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_CustomerAgent_Category = value
        End Set
    End Property

    ''' <summary>
    ''' The Description path here adds 'Als Standard definieren' as a separate segment under
    ''' 'Vertreter des Kunden', giving five segments, while the distributor counterpart folds that
    ''' wording into a single segment.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Vertreter des Kunden - Als Standard definieren' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerAgent_Standard As Menu
        Get
            Return _mnu_System_RunningChanges_CustomerAgent_Standard
        End Get
        Set(value As Menu)
            _mnu_System_RunningChanges_CustomerAgent_Standard = value
        End Set
    End Property

    ''' <summary>
    ''' The final entry follows the same three-attribute, single-field pattern as all the others,
    ''' closing the list of RunningChanges items.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Verband des Kunden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerAssociation As Menu
        Get
            Return _mnu_System_RunningChanges_CustomerAssociation
        End Get
        Set(value As Menu)
            ' Like every setter here, it overwrites the field immediately; a caller that needs the
            ' previous Menu must read the property before assigning a new one.
            _mnu_System_RunningChanges_CustomerAssociation = value
        End Set
    End Property

End Class
