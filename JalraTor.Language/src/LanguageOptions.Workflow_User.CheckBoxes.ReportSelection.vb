Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Classes - ToolBar Menu Bars - Context Menus Bars"

#Region "Workflow - User"

    ''' <summary>
    ''' Every property in this region carries the category "Workflow_User". A PropertyGrid groups
    ''' properties by the exact category string, so a changed spelling on one property puts it in a
    ''' separate group. The Description text is what the grid shows in its help pane. Each property
    ''' is Overridable, so a derived language class can return its own text without touching the
    ''' stored value.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Ansprechpartner-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionContactPersonPreview_1Normal() As String
        Get
            ' The getter returns the stored value unchanged. Nothing is substituted for Nothing or
            ' for an empty string, so callers that assign the result to a control must handle
            ' both.
            Return RadioButton_WorkflowUserReportSelectionContactPersonPreview_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' The setter stores whatever it receives, including Nothing, with no trimming, length
            ' check or change notification. A control that already shows the old caption keeps it
            ' until the caller applies the new value again.
            RadioButton_WorkflowUserReportSelectionContactPersonPreview_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The caption and tooltip of one option are separate properties. Changing or renaming one does
    ''' not affect its partner, so both must be kept in step by hand.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Ansprechpartner-Liste - Voreinstellung Vorschau' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionContactPersonPreview_3ToolTipNormal() As String
        Get
            ' The tooltip getter reads its own backing field, not the caption's, so an override of
            ' the caption property in a derived class leaves this text as stored.
            Return RadioButton_WorkflowUserReportSelectionContactPersonPreview_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' String is immutable, so the caller cannot alter the stored text afterwards; only
            ' another call to this setter changes the contact person preview tooltip.
            RadioButton_WorkflowUserReportSelectionContactPersonPreview_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' There is no DisplayName attribute, so the grid labels this entry with the raw property name,
    ''' and renaming the property renames what a translator sees.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Ansprechpartner-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionContactPersonPrinter_1Normal() As String
        Get
            ' Returns the printer caption exactly as last assigned; whether a caller gets an empty
            ' string or Nothing depends only on that assignment.
            Return RadioButton_WorkflowUserReportSelectionContactPersonPrinter_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Setting the printer caption leaves the printer tooltip field below untouched, so a
            ' reworded option needs both setters called.
            RadioButton_WorkflowUserReportSelectionContactPersonPrinter_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' By default the grid sorts entries alphabetically within a category, so "..._1Normal" lists
    ''' before "..._3ToolTipNormal" for the same stem, because the character 1 sorts before 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Ansprechpartner-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionContactPersonPrinter_3ToolTipNormal() As String
        Get
            ' No fallback text is substituted here, so an empty tooltip assigned by a translator
            ' reaches the caller as empty.
            Return RadioButton_WorkflowUserReportSelectionContactPersonPrinter_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' The tooltip setter accepts any length and stores it whole; nothing here shortens,
            ' wraps or escapes the text.
            RadioButton_WorkflowUserReportSelectionContactPersonPrinter_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Article list defaults come as three radio options, selection, preview and printer. Each has
    ''' a caption and a tooltip property with the same stem, differing only in the suffix.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Artikel-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionArticleSelection_1Normal() As String
        Get
            ' Returns the article selection caption unchanged, in the same way as the contact
            ' person caption at the top of this region.
            Return RadioButton_WorkflowUserReportSelectionArticleSelection_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Only the article selection option changes here; the preview and printer options for
            ' the same list keep their own fields.
            RadioButton_WorkflowUserReportSelectionArticleSelection_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' This Description matches the caption's apart from the word ToolTip, which is how the grid's
    ''' help pane tells the two entries of a pair apart.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Artikel-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionArticleSelection_3ToolTipNormal() As String
        Get
            ' Reads the stored article selection tooltip; a derived class that overrides this
            ' property decides for itself whether to read this field through MyBase.
            Return RadioButton_WorkflowUserReportSelectionArticleSelection_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the reference the caller passed; reassigning the caller's own variable
            ' afterwards does not change this field.
            RadioButton_WorkflowUserReportSelectionArticleSelection_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption belongs to the article preview option, the middle entry of the three article
    ''' list choices in this region.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Artikel-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionArticlePreview_1Normal() As String
        Get
            ' The preview caption comes back untrimmed, so any leading or trailing spaces a
            ' translator assigned appear in the caption as well.
            Return RadioButton_WorkflowUserReportSelectionArticlePreview_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' The earlier preview caption is overwritten outright; this property keeps no previous
            ' value and offers no way to restore it.
            RadioButton_WorkflowUserReportSelectionArticlePreview_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the article preview option carries the same Workflow_User category as its
    ''' caption, so both appear in one grid group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Artikel-Liste - Voreinstellung Vorschau' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionArticlePreview_3ToolTipNormal() As String
        Get
            ' Reads the article preview tooltip field with no conversion; Nothing stored here is
            ' returned as Nothing.
            Return RadioButton_WorkflowUserReportSelectionArticlePreview_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the article preview tooltip, independent of the preview caption assigned
            ' through the property above.
            RadioButton_WorkflowUserReportSelectionArticlePreview_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The printer caption completes the three article list options; its stem differs from the
    ''' preview stem only by Printer in place of Preview.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Artikel-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionArticlePrinter_1Normal() As String
        Get
            ' Returns whatever was last assigned to the article printer caption, with no lookup or
            ' formatting.
            Return RadioButton_WorkflowUserReportSelectionArticlePrinter_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Because the property is Overridable, a derived setter can replace this storage step;
            ' if it does not call MyBase, this field keeps its earlier value.
            RadioButton_WorkflowUserReportSelectionArticlePrinter_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The last of the six article list entries. In sorted view it follows the printer caption,
    ''' because _3ToolTipNormal sorts after _1Normal.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Artikel-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionArticlePrinter_3ToolTipNormal() As String
        Get
            ' Reads the article printer tooltip field as stored, in the same way as the other
            ' String getters in this region.
            Return RadioButton_WorkflowUserReportSelectionArticlePrinter_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigning here affects only the article printer tooltip; no other field in the
            ' region is updated along with it.
            RadioButton_WorkflowUserReportSelectionArticlePrinter_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Commercial agency document defaults follow the same pattern of three options with paired
    ''' caption and tooltip properties. This keeps every report list in the workflow settings shaped
    ''' alike for translation.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion des Standard Handelsvertreter-Beleges - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencySelection_1Normal() As String
        Get
            ' Returns the commercial agency selection caption unchanged, like every String getter
            ' in this region.
            Return RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencySelection_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the selection caption for the commercial agency document list; the preview
            ' and printer options are held separately.
            RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencySelection_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip partner of the commercial agency selection caption; both share the stem ending
    ''' in DocumentCommercialAgencySelection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion des Standard Handelsvertreter-Beleges - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencySelection_3ToolTipNormal() As String
        Get
            ' Reads the commercial agency selection tooltip exactly as it was assigned.
            Return RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencySelection_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' The setter performs no validation, so an empty string stored here is
            ' indistinguishable from one a translator entered on purpose.
            RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencySelection_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption belongs to the commercial agency preview option, the middle of its three
    ''' options as they are ordered in this file.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion des Standard Handelsvertreter-Beleges - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPreview_1Normal() As String
        Get
            ' Returns the preview caption for the commercial agency document with no change.
            Return RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPreview_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Overwrites the commercial agency preview caption; the preview tooltip keeps its own
            ' value.
            RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPreview_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the commercial agency preview option; its Description names the preview
    ''' setting in the help pane.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion des Standard Handelsvertreter-Beleges - Voreinstellung Vorschau' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPreview_3ToolTipNormal() As String
        Get
            ' Reads the stored commercial agency preview tooltip.
            Return RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPreview_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the commercial agency preview tooltip reference as given, including Nothing.
            RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPreview_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The printer caption ends the commercial agency option set; the same three-option layout as
    ''' the contact person and article lists applies.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion des Standard Handelsvertreter-Beleges - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPrinter_1Normal() As String
        Get
            ' Returns the commercial agency printer caption as stored.
            Return RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPrinter_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Setting this caption does not change which printer option is selected; only the
            ' displayed text is held here.
            RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPrinter_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the commercial agency printer option, the last radio button entry before the
    ''' check box captions begin.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion des Standard Handelsvertreter-Beleges - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPrinter_3ToolTipNormal() As String
        Get
            ' Reads the commercial agency printer tooltip field unchanged.
            Return RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPrinter_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the commercial agency printer tooltip; this is the final radio button field
            ' assigned in the region.
            RadioButton_WorkflowUserReportSelectionDocumentCommercialAgencyPrinter_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' From here on the strings label check boxes for confirmation prompts. They hold only the
    ''' displayed text, not whether the prompt is on or off.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage-Bestätigung beim Beenden des Programms' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryProgEnd_1Normal() As String
        Get
            ' Returns the caption for the exit confirmation check box; the check state itself is
            ' not stored in this class member.
            Return CheckBox_WorkflowUserQueryProgEnd_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores only the wording of the exit confirmation option, so changing it cannot
            ' switch the prompt on or off.
            CheckBox_WorkflowUserQueryProgEnd_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry for the exit confirmation check box; it sorts directly after its caption
    ''' in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage-Bestätigung beim Beenden des Programms' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryProgEnd_3ToolTipNormal() As String
        Get
            ' Reads the exit confirmation tooltip as it was assigned.
            Return CheckBox_WorkflowUserQueryProgEnd_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigning a new tooltip here leaves the exit confirmation caption above as it was.
            CheckBox_WorkflowUserQueryProgEnd_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The delete confirmation caption follows the same caption and tooltip pairing as the exit
    ''' confirmation entries.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage-Bestätigung beim Löschen von Datensätzen' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryDelete_1Normal() As String
        Get
            ' Returns the delete confirmation caption unchanged.
            Return CheckBox_WorkflowUserQueryDelete_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the delete confirmation caption; the setter raises no event, so bound
            ' displays do not refresh by themselves.
            CheckBox_WorkflowUserQueryDelete_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the delete confirmation check box, grouped with its caption under
    ''' Workflow_User.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage-Bestätigung beim Löschen von Datensätzen' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryDelete_3ToolTipNormal() As String
        Get
            ' Reads the stored delete confirmation tooltip.
            Return CheckBox_WorkflowUserQueryDelete_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Overwrites the delete confirmation tooltip with the given value, Nothing included.
            CheckBox_WorkflowUserQueryDelete_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The cancel confirmation caption, third of the confirmation prompts that come before the
    ''' price edit entries.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage-Bestätigung beim Abbruch von Aktionen' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryCancel_1Normal() As String
        Get
            ' Returns the cancel confirmation caption as stored.
            Return CheckBox_WorkflowUserQueryCancel_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the cancel confirmation caption without touching its tooltip field.
            CheckBox_WorkflowUserQueryCancel_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry paired with the cancel confirmation caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage-Bestätigung beim Abbruch von Aktionen' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryCancel_3ToolTipNormal() As String
        Get
            ' Reads the cancel confirmation tooltip unchanged.
            Return CheckBox_WorkflowUserQueryCancel_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigns the cancel confirmation tooltip; the last earlier value is lost.
            CheckBox_WorkflowUserQueryCancel_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption and its tooltip describe a prompt raised when a price is edited in a document.
    ''' As with the others, only the wording is held here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage bei Preisänderung in Beleg' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryPriceEdit_1Normal() As String
        Get
            ' Returns the price edit prompt caption; it carries no information about whether the
            ' prompt is active.
            Return CheckBox_WorkflowUserQueryPriceEdit_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the price edit caption; a derived class overriding this property may keep its
            ' own text instead.
            CheckBox_WorkflowUserQueryPriceEdit_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the price edit prompt, matched to the caption by the shared QueryPriceEdit
    ''' stem.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage bei Preisänderung in Beleg' an.")>
    Public Overridable Property CheckBox_WorkflowUserQueryPriceEdit_3ToolTipNormal() As String
        Get
            ' Reads the price edit tooltip as it was assigned.
            Return CheckBox_WorkflowUserQueryPriceEdit_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the price edit tooltip reference with no change.
            CheckBox_WorkflowUserQueryPriceEdit_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The exchange rate prompt at program start gets its own caption; its stem AskRate does not
    ''' follow the Query naming of the entries before it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage-Programmstart - Kursabfrage' an.")>
    Public Overridable Property CheckBox_WorkflowUserAskRate_1Normal() As String
        Get
            ' Returns the exchange rate prompt caption unchanged.
            Return CheckBox_WorkflowUserAskRate_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the exchange rate prompt caption; only the displayed wording is affected.
            CheckBox_WorkflowUserAskRate_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry for the exchange rate prompt, the last String pair before the Text-typed
    ''' captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage-Programmstart - Kursabfrage' an.")>
    Public Overridable Property CheckBox_WorkflowUserAskRate_3ToolTipNormal() As String
        Get
            ' Reads the exchange rate prompt tooltip as stored.
            Return CheckBox_WorkflowUserAskRate_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigns the exchange rate prompt tooltip; the String properties end here and the
            ' Text properties begin.
            CheckBox_WorkflowUserAskRate_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the String properties above, these three address and colouring captions are of type
    ''' Text. DesignerSerializationVisibility.Content tells the designer serializer to write the
    ''' contents of the object this property returns, not to assign the property itself. Changing
    ''' the type or removing the attribute therefore changes how the designer persists it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Konstanten - Benutzer - Abfragen - Abfragen bei Adressänderung - Aktualisierung der zugehörigen Standard-Adresse' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Request_AddressChange_Change() As Text
        Get
            ' The getter hands out the stored object itself. A caller that changes members of the
            ' returned object changes what every other reader of this property sees.
            Return _chk_Workflow_User_Request_AddressChange_Change
        End Get
        Set(ByVal value As Text)
            ' Assigning replaces the whole object. Any reference a caller obtained earlier from
            ' the getter still points at the previous object and no longer reflects this property.
            _chk_Workflow_User_Request_AddressChange_Change = value
        End Set
    End Property
    ''' <summary>
    ''' This field has no initializer, so the property yields the default of Text until something
    ''' assigns it. Code reading members of the result must allow for that.
    ''' </summary>
    Private _chk_Workflow_User_Request_AddressChange_Change As Text

    ''' <summary>
    ''' This property pairs with the one above for the address-change prompts. Both use the same
    ''' Text type and serialization setting, so a change to one usually needs the same change to the
    ''' other.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Konstanten - Benutzer - Abfragen - Abfragen bei Adressänderung - Geänderte Adresse als neue Adresse hinterlegen, sofern keine Änderung stattgefunden hat' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Request_AddressChange_New() As Text
        Get
            ' Returns the stored value for the new-address prompt caption with no conversion, so
            ' whatever the setter last received is what callers read.
            Return _chk_Workflow_User_Request_AddressChange_New
        End Get
        Set(ByVal value As Text)
            ' After this assignment, the designer's Content serialization writes the members of
            ' the newly assigned value.
            _chk_Workflow_User_Request_AddressChange_New = value
        End Set
    End Property
    ''' <summary>
    ''' This field has no initializer either, so it behaves the same as the field above until
    ''' assigned.
    ''' </summary>
    Private _chk_Workflow_User_Request_AddressChange_New As Text

    ''' <summary>
    ''' This Text property labels the colouring of the document list. It follows the same Content
    ''' serialization and default-value rules as the two address captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Konstanten - Benutzer - Verhalten - Einfärben der Beleg-Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_Coloring() As Text
        Get
            ' Returns the document list colouring caption exactly as last stored.
            Return _chk_Workflow_User_Coloring
        End Get
        Set(ByVal value As Text)
            ' Replaces the colouring caption value; the two address-change captions above are
            ' unaffected.
            _chk_Workflow_User_Coloring = value
        End Set
    End Property
    ''' <summary>
    ''' Without an initializer, this field also starts at the default of Text.
    ''' </summary>
    Private _chk_Workflow_User_Coloring As Text

    ''' <summary>
    ''' The follow-up selection prompts form one family, one caption and tooltip pair per list kind.
    ''' The list kinds are master records, articles, addresses, contact persons, form letters,
    ''' newsletters and marking. A new list kind needs both properties with the same stem to match
    ''' the rest.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Stammsatzlisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportMain_1Normal() As String
        Get
            ' Returns the follow-up selection caption for master record lists, the first entry of
            ' this family.
            Return CheckBox_WorkflowUserAdditionalSelectionReportMain_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the master record list caption; each list kind below has its own field, so
            ' one value does not carry over to another.
            CheckBox_WorkflowUserAdditionalSelectionReportMain_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the master record follow-up selection prompt, paired with its caption by the
    ''' ReportMain stem.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Stammsatzlisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportMain_3ToolTipNormal() As String
        Get
            ' Reads the master record follow-up selection tooltip unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionReportMain_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the master record tooltip as given, with no trimming.
            CheckBox_WorkflowUserAdditionalSelectionReportMain_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The article list follow-up selection caption; the Report part of the stem separates it from
    ''' the Marking entries later in this family.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Artikellisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportArticle_1Normal() As String
        Get
            ' Returns the article list follow-up selection caption as stored.
            Return CheckBox_WorkflowUserAdditionalSelectionReportArticle_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Overwrites the article list caption; the article marking caption further down is
            ' held in a different field.
            CheckBox_WorkflowUserAdditionalSelectionReportArticle_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry for the article list follow-up selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Artikellisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportArticle_3ToolTipNormal() As String
        Get
            ' Reads the article list follow-up selection tooltip.
            Return CheckBox_WorkflowUserAdditionalSelectionReportArticle_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the article list tooltip reference unchanged.
            CheckBox_WorkflowUserAdditionalSelectionReportArticle_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The address list follow-up selection caption, third of the Report-based list kinds.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Adresslisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportAddress_1Normal() As String
        Get
            ' Returns the address list follow-up selection caption unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionReportAddress_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the address list caption; there is no link to the address-change captions of
            ' type Text above.
            CheckBox_WorkflowUserAdditionalSelectionReportAddress_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip partner of the address list follow-up selection caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Adresslisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportAddress_3ToolTipNormal() As String
        Get
            ' Reads the address list tooltip as assigned.
            Return CheckBox_WorkflowUserAdditionalSelectionReportAddress_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigns the address list tooltip, replacing the previous text.
            CheckBox_WorkflowUserAdditionalSelectionReportAddress_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The contact person list follow-up selection caption, last of the Report-based kinds before
    ''' the form letter entries.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Ansprechpartnerlisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportContactPerson_1Normal() As String
        Get
            ' Returns the contact person list caption as stored.
            Return CheckBox_WorkflowUserAdditionalSelectionReportContactPerson_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the contact person list caption, Nothing included.
            CheckBox_WorkflowUserAdditionalSelectionReportContactPerson_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry for the contact person list follow-up selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Ansprechpartnerlisten' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionReportContactPerson_3ToolTipNormal() As String
        Get
            ' Reads the contact person list tooltip unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionReportContactPerson_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the contact person list tooltip; its caption field is left alone.
            CheckBox_WorkflowUserAdditionalSelectionReportContactPerson_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The form letter entries use the TextProcessing stem, split into an address variant here and
    ''' a contact person variant next.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Serienbriefe' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionTextProcessingAddress_1Normal() As String
        Get
            ' Returns the form letter address caption unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionTextProcessingAddress_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the form letter address caption; the contact person variant keeps its own
            ' value.
            CheckBox_WorkflowUserAdditionalSelectionTextProcessingAddress_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the form letter address follow-up selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Serienbriefe' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionTextProcessingAddress_3ToolTipNormal() As String
        Get
            ' Reads the form letter address tooltip as assigned.
            Return CheckBox_WorkflowUserAdditionalSelectionTextProcessingAddress_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigns the form letter address tooltip with no validation.
            CheckBox_WorkflowUserAdditionalSelectionTextProcessingAddress_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The form letter contact person caption, the second half of the TextProcessing pair.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Serienbriefe an Ansprechpartner' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionTextProcessingContactPerson_1Normal() As String
        Get
            ' Returns the form letter contact person caption as stored.
            Return CheckBox_WorkflowUserAdditionalSelectionTextProcessingContactPerson_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the form letter contact person caption, overwriting the earlier value.
            CheckBox_WorkflowUserAdditionalSelectionTextProcessingContactPerson_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry for the form letter contact person follow-up selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Serienbriefe an Ansprechpartner' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionTextProcessingContactPerson_3ToolTipNormal() As String
        Get
            ' Reads the form letter contact person tooltip unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionTextProcessingContactPerson_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the form letter contact person tooltip reference as given.
            CheckBox_WorkflowUserAdditionalSelectionTextProcessingContactPerson_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The newsletter entries repeat the form letter split, one address variant and one contact
    ''' person variant, under the Newsletter stem.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Newsletter' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionNewsletterAddress_1Normal() As String
        Get
            ' Returns the newsletter address caption as stored.
            Return CheckBox_WorkflowUserAdditionalSelectionNewsletterAddress_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the newsletter address caption; the form letter address caption is a separate
            ' field.
            CheckBox_WorkflowUserAdditionalSelectionNewsletterAddress_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the newsletter address follow-up selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Newsletter' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionNewsletterAddress_3ToolTipNormal() As String
        Get
            ' Reads the newsletter address tooltip unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionNewsletterAddress_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigns the newsletter address tooltip, Nothing included.
            CheckBox_WorkflowUserAdditionalSelectionNewsletterAddress_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The newsletter contact person caption completes the newsletter pair before the marking
    ''' entries.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Newsletter an Ansprechpartner' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionNewsletterContactPerson_1Normal() As String
        Get
            ' Returns the newsletter contact person caption as assigned.
            Return CheckBox_WorkflowUserAdditionalSelectionNewsletterContactPerson_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the newsletter contact person caption, leaving its tooltip unchanged.
            CheckBox_WorkflowUserAdditionalSelectionNewsletterContactPerson_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry for the newsletter contact person follow-up selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion bei Newsletter an Ansprechpartner' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionNewsletterContactPerson_3ToolTipNormal() As String
        Get
            ' Reads the newsletter contact person tooltip as stored.
            Return CheckBox_WorkflowUserAdditionalSelectionNewsletterContactPerson_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the newsletter contact person tooltip; this is the last Report or mailing
            ' entry before marking.
            CheckBox_WorkflowUserAdditionalSelectionNewsletterContactPerson_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The marking entries apply the follow-up selection prompt to marking records rather than
    ''' printing lists. They still follow the same caption and tooltip naming.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion beim Markieren von Stammsatz-Adressen' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionMarkingMain_1Normal() As String
        Get
            ' Returns the caption for marking master record addresses, separate from the master
            ' record list caption despite the shared Main suffix.
            Return CheckBox_WorkflowUserAdditionalSelectionMarkingMain_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the master record marking caption; the ReportMain caption keeps its own
            ' value.
            CheckBox_WorkflowUserAdditionalSelectionMarkingMain_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip partner of the master record marking caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion beim Markieren von Stammsatz-Adressen' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionMarkingMain_3ToolTipNormal() As String
        Get
            ' Reads the master record marking tooltip unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionMarkingMain_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigns the master record marking tooltip reference as given.
            CheckBox_WorkflowUserAdditionalSelectionMarkingMain_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The article marking caption, the second and final marking entry in this family.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion beim Markieren von Artikeln' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionMarkingArticle_1Normal() As String
        Get
            ' Returns the article marking caption as stored.
            Return CheckBox_WorkflowUserAdditionalSelectionMarkingArticle_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the article marking caption; the article list caption under ReportArticle is
            ' held in a different field.
            CheckBox_WorkflowUserAdditionalSelectionMarkingArticle_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip entry for the article marking follow-up selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Abfrage Nachselektion beim Markieren von Artikeln' an.")>
    Public Overridable Property CheckBox_WorkflowUserAdditionalSelectionMarkingArticle_3ToolTipNormal() As String
        Get
            ' Reads the article marking tooltip unchanged.
            Return CheckBox_WorkflowUserAdditionalSelectionMarkingArticle_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the article marking tooltip, replacing any earlier text.
            CheckBox_WorkflowUserAdditionalSelectionMarkingArticle_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The automatic event options are split by call direction, so inbound and outbound calls each
    ''' get their own check box caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Telefonat (Inbound)' an.")>
    Public Overridable Property CheckBox_WorkflowUserAutoEventPhoneInbound_1Normal() As String
        Get
            ' Returns the inbound call auto-event caption; only the wording is held, not whether
            ' events are recorded.
            Return CheckBox_WorkflowUserAutoEventPhoneInbound_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the inbound call caption; the outbound caption further down is independent of
            ' it.
            CheckBox_WorkflowUserAutoEventPhoneInbound_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the inbound call auto-event option, paired with its caption by the
    ''' PhoneInbound stem.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Telefonat (Inbound)' an.")>
    Public Overridable Property CheckBox_WorkflowUserAutoEventPhoneInbound_3ToolTipNormal() As String
        Get
            ' Reads the inbound call tooltip as assigned.
            Return CheckBox_WorkflowUserAutoEventPhoneInbound_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigns the inbound call tooltip with no trimming or length check.
            CheckBox_WorkflowUserAutoEventPhoneInbound_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The outbound call caption is the last property in this region and uses the PhoneOutbound
    ''' stem in place of PhoneInbound.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Telefonat (Outbound)' an.")>
    Public Overridable Property CheckBox_WorkflowUserAutoEventPhoneOutbound_1Normal() As String
        Get
            ' Returns the outbound call auto-event caption exactly as stored.
            Return CheckBox_WorkflowUserAutoEventPhoneOutbound_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the outbound call caption; like every setter here, it raises no notification,
            ' so a shown caption changes only when the caller applies it again.
            CheckBox_WorkflowUserAutoEventPhoneOutbound_1Normal_Private = Value
        End Set
    End Property

#End Region

#End Region

End Class
