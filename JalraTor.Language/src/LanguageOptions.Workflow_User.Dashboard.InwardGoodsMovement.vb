Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Every caption below is declared the same way. The Category string "Workflow_User" puts
    ''' them all in one section of a PropertyGrid. If one member gets a different spelling, it
    ''' shows up in a separate section. The German Description text is what the grid shows in
    ''' its help pane for the selected entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - nicht gelieferten Bestellbelege - Anzeige - mit Liefer-Ziel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OpenBookingDocument_ColorWithDestination As Text
        Get
            ' The getter hands back the stored field unchanged, with no fallback text. A
            ' caption that was never assigned comes back as whatever the field was initialised
            ' to, which may be Nothing.
            Return _lbl_Workflow_User_Dashboard_OpenBookingDocument_ColorWithDestination
        End Get
        Set(value As Text)
            ' The setter stores the value exactly as given. It has no Nothing check, does no
            ' validation and raises no change event. A screen that already shows the old
            ' caption will not refresh through this property alone.
            _lbl_Workflow_User_Dashboard_OpenBookingDocument_ColorWithDestination = value
        End Set
    End Property


    ''' <summary>
    ''' This overdue-destination caption shares the OpenBookingDocument prefix with the
    ''' with-destination caption above, but it has its own backing field, so translating one leaves
    ''' the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - nicht gelieferten Bestellbelege - Anzeige - über Liefer-Ziel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OpenBookingDocument_ColorOverdueDestination As Text
        Get
            ' The getter and setter share this one underscore field, so the value returned is
            ' whatever the setter last stored, or the field's initial value.
            Return _lbl_Workflow_User_Dashboard_OpenBookingDocument_ColorOverdueDestination
        End Get
        Set(value As Text)
            ' Nothing is checked before the store, so assigning Nothing is accepted and the getter
            ' then returns Nothing for this caption.
            _lbl_Workflow_User_Dashboard_OpenBookingDocument_ColorOverdueDestination = value
        End Set
    End Property


    ''' <summary>
    ''' From here on, each dashboard panel uses the same naming pattern. A _Headline property
    ''' holds the panel title, and the properties after it with the same prefix hold the
    ''' captions of that panel's display entries.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - heutige Warenzugänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_InwardGoodsMovement_Headline As Text
        Get
            ' With DesignerSerializationVisibility.Content, the designer persists the members of
            ' the object this getter returns rather than a replacement value, so the object handed
            ' back here is what gets serialized.
            Return _lbl_Workflow_User_Dashboard_InwardGoodsMovement_Headline
        End Get
        Set(value As Text)
            ' Setting the headline touches only this field; the display captions of the panel
            ' below stay as they were and must be assigned one by one.
            _lbl_Workflow_User_Dashboard_InwardGoodsMovement_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Its Description names the without-destination display of today's goods receipts, the
    ''' counterpart of the with-destination caption at the top; despite the _Color suffix the
    ''' property type is Text, like every other caption here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - heutige Warenzugänge - Anzeige - ohne Liefer-Ziel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_InwardGoodsMovement_Color As Text
        Get
            ' Returns the display caption of the daily goods-receipt panel; the headline just
            ' above is read through a separate property.
            Return _lbl_Workflow_User_Dashboard_InwardGoodsMovement_Color
        End Get
        Set(value As Text)
            ' Because the property is Overridable, a derived class can replace this setter and add
            ' checks or notification that this base version does not have.
            _lbl_Workflow_User_Dashboard_InwardGoodsMovement_Color = value
        End Set
    End Property


    ''' <summary>
    ''' The QS group has its own headline, separate from the daily goods-receipt panel above.
    ''' The two panels are captioned independently.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Warenzugänge in QS' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Headline As Text
        Get
            ' The QS headline is read from its own field, so an unset value here does not fall
            ' back to the daily goods-receipt headline.
            Return _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Headline
        End Get
        Set(value As Text)
            ' Store only; no other QS caption is derived from the headline, so the Open, Done and
            ' Backlash captions keep their own values.
            _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This is the first of three display captions in the QS group, which has Open, Done and
    ''' Backlash entries but no due or overdue entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Warenzugänge in QS - Anzeige - offen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Open_Color As Text
        Get
            ' Plain read of the Open field; the grid shows whatever object this returns under the
            ' Workflow_User section.
            Return _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Open_Color
        End Get
        Set(value As Text)
            ' As a read-write property, the Open caption can be replaced at any time, and no order
            ' relative to the other QS captions is required.
            _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Open_Color = value
        End Set
    End Property


    ''' <summary>
    ''' The Done caption has its own property and field, independent of the Open caption above.
    ''' Setting one leaves the other unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Warenzugänge in QS - Anzeige - offen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Done_Color As Text
        Get
            ' Returns the Done caption from its own field, so code that reads Open and Done
            ' together gets two independent values.
            Return _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Done_Color
        End Get
        Set(value As Text)
            ' Store only; assigning Done before or after Open gives the same result.
            _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Done_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Backlash entries appear in the QS, failed-QS, production and price-change groups. Each
    ''' group keeps its own property, so the same word can be worded differently per panel.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Warenzugänge in QS - Anzeige - Nachlauf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Backlash As Text
        Get
            ' The QS Backlash getter reads only the field with the InQS prefix; the Backlash
            ' captions of the other groups are never consulted here.
            Return _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Backlash
        End Get
        Set(value As Text)
            ' Assigning here changes the Backlash wording in the QS panel alone; rewording
            ' Backlash everywhere also needs assignments to the QSFailed, ArticleProduce and
            ' ArticlePriceEdit variants.
            _lbl_Workflow_User_Dashboard_InwardGoodsMovementInQS_Backlash = value
        End Set
    End Property


    ''' <summary>
    ''' The failed-QS panel has a headline, a single open entry and a Backlash entry. It has no
    ''' due or overdue entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Fehlerhafte QS' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_QSFailed_Headline As Text
        Get
            ' Reads the failed-QS headline field; this group shares no field with the QS group,
            ' even though both names contain QS.
            Return _lbl_Workflow_User_Dashboard_QSFailed_Headline
        End Get
        Set(value As Text)
            ' Setting this headline has no effect on the two entry captions of the failed-QS
            ' panel.
            _lbl_Workflow_User_Dashboard_QSFailed_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This is the panel's single open entry; there is no Done counterpart here, and its
    ''' Description ends with 'Anzeige' alone.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Fehlerhafte QS - Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_QSFailed_Open_Color As Text
        Get
            ' Returns the stored failed-QS entry caption without substitution.
            Return _lbl_Workflow_User_Dashboard_QSFailed_Open_Color
        End Get
        Set(value As Text)
            ' This caption is written independently of the QS group's Open caption, so the two
            ' panels can word the open state differently.
            _lbl_Workflow_User_Dashboard_QSFailed_Open_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Third and last member of the failed-QS group; with no due or overdue entry, these three
    ''' properties cover the whole panel.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Fehlerhafte QS - Anzeige - Nachlauf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_QSFailed_Backlash As Text
        Get
            ' Reads the failed-QS Backlash field; the QS, production and price-change Backlash
            ' captions are held in other fields and do not affect it.
            Return _lbl_Workflow_User_Dashboard_QSFailed_Backlash
        End Get
        Set(value As Text)
            ' Store only; if this is left unset while the QS Backlash is set, the two panels show
            ' different results for the same word.
            _lbl_Workflow_User_Dashboard_QSFailed_Backlash = value
        End Set
    End Property


    ''' <summary>
    ''' The production panel has the most display captions: open, due today, overdue, finished,
    ''' Foreshots and Backlash. Each one is stored separately.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Artikelfertigung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduce_Headline As Text
        Get
            ' Returns the production panel title; the six display captions that follow are
            ' separate fields read through their own getters.
            Return _lbl_Workflow_User_Dashboard_ArticleProduce_Headline
        End Get
        Set(value As Text)
            ' The headline is the first of seven production properties: this one plus open, due,
            ' overdue, finished, Foreshots and Backlash.
            _lbl_Workflow_User_Dashboard_ArticleProduce_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Open is the first display entry of the production panel; its Description marks it as
    ''' 'offen', distinct from due today and overdue below.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - offen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduce_Open_Color As Text
        Get
            ' Reads the open production caption field unchanged.
            Return _lbl_Workflow_User_Dashboard_ArticleProduce_Open_Color
        End Get
        Set(value As Text)
            ' Store only; changing open does not alter due, overdue or finished, and each of those
            ' needs its own assignment.
            _lbl_Workflow_User_Dashboard_ArticleProduce_Open_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Going by its Description, this caption covers articles due today, while the overdue property
    ''' further down covers those past due; the two are never merged into one field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - heute fällig' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduce_Due_Color As Text
        Get
            ' Returns the due-today caption as stored.
            Return _lbl_Workflow_User_Dashboard_ArticleProduce_Due_Color
        End Get
        Set(value As Text)
            ' Writing the due caption leaves the overdue caption untouched, so the wording for the
            ' two states can be tuned separately.
            _lbl_Workflow_User_Dashboard_ArticleProduce_Due_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Overdue is the third of the four _Color captions in the production panel, declared between
    ''' due and finished.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - überfällig' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduce_Overdue_Color As Text
        Get
            ' Reads the overdue production caption; the price-change panel's overdue caption is a
            ' different field with the ArticlePriceEdit prefix.
            Return _lbl_Workflow_User_Dashboard_ArticleProduce_Overdue_Color
        End Get
        Set(value As Text)
            ' Store only, without validation; an overdue caption set to Nothing stays Nothing
            ' until it is assigned again.
            _lbl_Workflow_User_Dashboard_ArticleProduce_Overdue_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Finished closes the run of production captions that end in _Color: open, due, overdue and
    ''' finished, four in all.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - abgeschlossene' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduce_Finish_Color As Text
        Get
            ' Returns the finished production caption field unchanged.
            Return _lbl_Workflow_User_Dashboard_ArticleProduce_Finish_Color
        End Get
        Set(value As Text)
            ' Store only; the price-change panel has its own Finish caption, so this assignment
            ' does not reach it.
            _lbl_Workflow_User_Dashboard_ArticleProduce_Finish_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Foreshots and Backlash carry no _Color suffix, unlike the other entries of this panel.
    ''' Any code that builds property names from a prefix plus "_Color" will not reach them.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - Vorlauf offen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduce_Foreshots As Text
        Get
            ' Reads the production Foreshots field; the price-change panel has a Foreshots caption
            ' of its own under the ArticlePriceEdit prefix.
            Return _lbl_Workflow_User_Dashboard_ArticleProduce_Foreshots
        End Get
        Set(value As Text)
            ' Store only; the Foreshots and Backlash captions of the production panel are
            ' independent of each other.
            _lbl_Workflow_User_Dashboard_ArticleProduce_Foreshots = value
        End Set
    End Property


    ''' <summary>
    ''' Last of the seven production properties; its Description names the Backlash display of
    ''' article production.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - Nachlauf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduce_Backlash As Text
        Get
            ' Returns the production Backlash caption, which is not shared with the QS, failed-QS
            ' or price-change Backlash fields.
            Return _lbl_Workflow_User_Dashboard_ArticleProduce_Backlash
        End Get
        Set(value As Text)
            ' Store only; a Backlash caption assigned here appears in the production panel only.
            _lbl_Workflow_User_Dashboard_ArticleProduce_Backlash = value
        End Set
    End Property


    ''' <summary>
    ''' The price-change panel is the only one with two headlines. Main is for the main article
    ''' and Sub is for the affected articles, so both have to be set for the panel to be fully
    ''' captioned.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Artikel-Preisänderung - Hauptartikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticlePriceEdit_Main_Headline As Text
        Get
            ' Returns the main-article headline; the affected-articles headline below is a
            ' separate field and is not derived from this one.
            Return _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Main_Headline
        End Get
        Set(value As Text)
            ' Store only; setting Main does not fill in Sub, so an affected-articles title left
            ' unset keeps its initial value.
            _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Main_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Sub is the second headline of the price-change group, and five display captions follow it:
    ''' due, finish, overdue, Foreshots and Backlash.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Artikel-Preisänderung - Betroffene Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticlePriceEdit_Sub_Headline As Text
        Get
            ' Reads the affected-articles headline field.
            Return _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Sub_Headline
        End Get
        Set(value As Text)
            ' Store only; the two headlines may be assigned in either order.
            _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Sub_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Due is the first price-change display caption, and its Description marks it as due today.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikel-Preisänderung - Anzeige - heute fällig' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticlePriceEdit_Due_Color As Text
        Get
            ' Returns the price-change due caption as stored, separate from the production panel's
            ' Due caption.
            Return _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Due_Color
        End Get
        Set(value As Text)
            ' Store only; no other price-change caption depends on this value.
            _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Due_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Its Description reads 'aktuell durchlaufene', worded differently from the 'abgeschlossene'
    ''' of the production Finish caption; the two are separate fields.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikel-Preisänderung - Anzeige - aktuell durchlaufene' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticlePriceEdit_Finish_Color As Text
        Get
            ' Reads the price-change Finish field unchanged.
            Return _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Finish_Color
        End Get
        Set(value As Text)
            ' Store only; assigning here does not touch the production Finish caption.
            _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Finish_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Declared after Finish here, whereas production declares overdue before finished; each is a
    ''' separate field either way.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikel-Preisänderung - Anzeige - überfällige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticlePriceEdit_Overdue_Color As Text
        Get
            ' Returns the overdue price-change caption.
            Return _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Overdue_Color
        End Get
        Set(value As Text)
            ' Store only; no range or length check applies, so any Text value, including Nothing,
            ' is kept.
            _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Overdue_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Its Description speaks of due foreshots ('Vorlauf fällige'), while the production Foreshots
    ''' Description reads 'Vorlauf offen'.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikel-Preisänderung - Anzeige - Vorlauf fällige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticlePriceEdit_Foreshots As Text
        Get
            ' Reads the price-change Foreshots field.
            Return _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Foreshots
        End Get
        Set(value As Text)
            ' Store only; this value is independent of the production Foreshots caption.
            _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Foreshots = value
        End Set
    End Property


    ''' <summary>
    ''' Last price-change member; its Description reads 'Nachlauf durchlaufene', wording that no
    ''' other Backlash caption here uses.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikel-Preisänderung - Anzeige - Nachlauf durchlaufene' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticlePriceEdit_Backlash As Text
        Get
            ' Returns the price-change Backlash caption as stored.
            Return _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Backlash
        End Get
        Set(value As Text)
            ' Store only; this completes the seven properties of the price-change group, two
            ' headlines and five entries.
            _lbl_Workflow_User_Dashboard_ArticlePriceEdit_Backlash = value
        End Set
    End Property


    ''' <summary>
    ''' The order-proposal and production-proposal panels each have one headline and one display
    ''' caption. This mirrors the two stock panels further down.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Bestellvorschläge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OrderProposal_Headline As Text
        Get
            ' Returns the order-proposal headline field.
            Return _lbl_Workflow_User_Dashboard_OrderProposal_Headline
        End Get
        Set(value As Text)
            ' Store only; the order-proposal and production-proposal panels share no field.
            _lbl_Workflow_User_Dashboard_OrderProposal_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' The single display caption of the order-proposal panel; its Description ends in 'Farbe'.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Bestellvorschläge - Anzeige - Farbe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_OrderProposal_Color As Text
        Get
            ' Reads the order-proposal display caption unchanged.
            Return _lbl_Workflow_User_Dashboard_OrderProposal_Color
        End Get
        Set(value As Text)
            ' Store only; the panel has just this caption and its headline, so two assignments
            ' caption it fully.
            _lbl_Workflow_User_Dashboard_OrderProposal_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Headline of the production-proposal panel, the manufacturing counterpart of the order
    ''' proposals above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Fertigungsvorschläge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduceProposal_Headline As Text
        Get
            ' Returns the production-proposal headline field.
            Return _lbl_Workflow_User_Dashboard_ArticleProduceProposal_Headline
        End Get
        Set(value As Text)
            ' Store only; this field is unrelated to the ArticleProduce headline despite the
            ' shared prefix.
            _lbl_Workflow_User_Dashboard_ArticleProduceProposal_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' One display caption for production proposals, following the order-proposal layout of a
    ''' headline plus one caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Fertigungsvorschläge - Anzeige - Farbe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduceProposal_Color As Text
        Get
            ' Reads the production-proposal display caption.
            Return _lbl_Workflow_User_Dashboard_ArticleProduceProposal_Color
        End Get
        Set(value As Text)
            ' Store only; readers must fetch the property again to see a new value.
            _lbl_Workflow_User_Dashboard_ArticleProduceProposal_Color = value
        End Set
    End Property


    ''' <summary>
    ''' These two stock panels are split by article kind. Purchased articles use
    ''' ArticleUnderZero and manufactured articles use ArticleProduceUnderZero, so a caption
    ''' change for one does not carry over to the other.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Artikel unter IST-Bestand 0' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleUnderZero_Headline As Text
        Get
            ' Going by its Description, this returns the headline for articles whose actual stock
            ' is below zero.
            Return _lbl_Workflow_User_Dashboard_ArticleUnderZero_Headline
        End Get
        Set(value As Text)
            ' Store only; the manufactured-article headline below keeps its own value.
            _lbl_Workflow_User_Dashboard_ArticleUnderZero_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Display caption of the purchased-article stock panel; like the proposal captions, its
    ''' Description ends in 'Farbe'.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Artikel unter IST-Bestand 0 - Anzeige - Farbe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleUnderZero_Color As Text
        Get
            ' Reads the purchased-article stock caption field.
            Return _lbl_Workflow_User_Dashboard_ArticleUnderZero_Color
        End Get
        Set(value As Text)
            ' Store only; the value is kept exactly as passed, with no trimming or defaulting.
            _lbl_Workflow_User_Dashboard_ArticleUnderZero_Color = value
        End Set
    End Property


    ''' <summary>
    ''' Headline for manufactured articles below zero stock; the ArticleProduceUnderZero prefix
    ''' differs from ArticleUnderZero only by the Produce part.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Fertigungsartikel unter IST-Bestand 0' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduceUnderZero_Headline As Text
        Get
            ' Returns the manufactured-article stock headline.
            Return _lbl_Workflow_User_Dashboard_ArticleProduceUnderZero_Headline
        End Get
        Set(value As Text)
            ' Store only; this does not touch the ArticleProduce production headline either.
            _lbl_Workflow_User_Dashboard_ArticleProduceUnderZero_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Display caption of the manufactured-article stock panel, the last of the four properties in
    ''' the two stock panels.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Fertigungsartikel unter IST-Bestand 0 - Anzeige - Farbe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ArticleProduceUnderZero_Color As Text
        Get
            ' Reads the manufactured-article stock caption unchanged.
            Return _lbl_Workflow_User_Dashboard_ArticleProduceUnderZero_Color
        End Get
        Set(value As Text)
            ' Store only; the purchased-article caption above is unaffected.
            _lbl_Workflow_User_Dashboard_ArticleProduceUnderZero_Color = value
        End Set
    End Property


    ''' <summary>
    ''' The contact-rhythm panel pairs its headline with View, which captions the record
    ''' selection. Going by its Description, View is a heading-style caption as well.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Kontakt-Rhytmus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ContactRhytmus_Headline As Text
        Get
            ' Returns the contact-rhythm panel title field.
            Return _lbl_Workflow_User_Dashboard_ContactRhytmus_Headline
        End Get
        Set(value As Text)
            ' Store only; setting the headline does not set View.
            _lbl_Workflow_User_Dashboard_ContactRhytmus_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' View has no _Color or _Show suffix, unlike the display captions of the other panels.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Kontakt-Rhytmus - Auswahl der Datensätze' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ContactRhytmus_View As Text
        Get
            ' Reads the View caption used for the record selection.
            Return _lbl_Workflow_User_Dashboard_ContactRhytmus_View
        End Get
        Set(value As Text)
            ' Store only; View and the headline can be assigned in any order.
            _lbl_Workflow_User_Dashboard_ContactRhytmus_View = value
        End Set
    End Property


    ''' <summary>
    ''' The recent-processes panel has one headline followed by four _Show captions. They cover
    ''' the billing run, dunning run, payment booking and SEPA booking, each settable on its
    ''' own.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Anzeige der letzten Vorgänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_LastProcess_Headline As Text
        Get
            ' Returns the recent-processes panel title.
            Return _lbl_Workflow_User_Dashboard_LastProcess_Headline
        End Get
        Set(value As Text)
            ' Store only; each of the four _Show captions below must be set separately.
            _lbl_Workflow_User_Dashboard_LastProcess_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' First _Show caption, which its Description gives as the billing run.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige der letzten Vorgänge - Rechnungslauf - Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_LastProcess_BillRunning_Show As Text
        Get
            ' Reads the billing-run caption field.
            Return _lbl_Workflow_User_Dashboard_LastProcess_BillRunning_Show
        End Get
        Set(value As Text)
            ' Store only; this caption is unrelated to the dunning caption below.
            _lbl_Workflow_User_Dashboard_LastProcess_BillRunning_Show = value
        End Set
    End Property


    ''' <summary>
    ''' Second _Show caption, for the dunning run.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige der letzten Vorgänge - Mahnlauf - Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_LastProcess_Dunning_Show As Text
        Get
            ' Returns the dunning-run caption unchanged.
            Return _lbl_Workflow_User_Dashboard_LastProcess_Dunning_Show
        End Get
        Set(value As Text)
            ' Store only; the dunning caption shares nothing with the billing or payment captions.
            _lbl_Workflow_User_Dashboard_LastProcess_Dunning_Show = value
        End Set
    End Property


    ''' <summary>
    ''' Third _Show caption; the property is named IncomingPayments, while its Description speaks of
    ''' payment booking ('Zahlung-Buchung').
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige der letzten Vorgänge - Zahlung-Buchung - Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_LastProcess_IncomingPayments_Show As Text
        Get
            ' Reads the payment-booking caption field.
            Return _lbl_Workflow_User_Dashboard_LastProcess_IncomingPayments_Show
        End Get
        Set(value As Text)
            ' Store only; this value is independent of the SEPA caption that follows.
            _lbl_Workflow_User_Dashboard_LastProcess_IncomingPayments_Show = value
        End Set
    End Property


    ''' <summary>
    ''' SEPA is used as it stands in the property name and in the German Description.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige der letzten Vorgänge - SEPA-Buchung - Anzeige' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_LastProcess_SEPA_Show As Text
        Get
            ' Returns the SEPA-booking caption, the fourth and last _Show entry of the panel.
            Return _lbl_Workflow_User_Dashboard_LastProcess_SEPA_Show
        End Get
        Set(value As Text)
            ' Store only; this is the last caption declared in the Workflow_User category here.
            _lbl_Workflow_User_Dashboard_LastProcess_SEPA_Show = value
        End Set
    End Property


End Class
