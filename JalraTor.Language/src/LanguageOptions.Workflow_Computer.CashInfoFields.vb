Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Every caption carries the same three attributes. Category puts it under the
    ''' Workflow_Computer heading of the property grid. Description supplies the help text shown for
    ''' the selected row. DesignerSerializationVisibility.Content asks designer serialization to
    ''' write the value's contents. A new caption needs all three to be grouped and handled like
    ''' these. This entry, None, opens the article list and gets a caption like any other entry.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - None' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_None As String
        Get
            ' No fallback text is substituted here. Whatever the field holds, including Nothing or
            ' an empty string, reaches the caller unchanged, so display code has to cope with
            ' both. Because the property is Overridable, a derived class may replace this getter
            ' and setter. An override that does not call MyBase leaves this field unused. The same
            ' holds for every caption below.
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_None
        End Get
        Set(value As String)
            ' The value is stored exactly as given, with no trimming or check, so Nothing, an
            ' empty string, or a caption already used by another entry are all accepted. No change
            ' event is raised, so other views showing this caption are not told of the edit. Every
            ' setter in this class works the same way.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_None = value
        End Set
    End Property

    ''' <summary>
    ''' Each property name is WorkflowComputer_Billing_Cash_ followed by the list prefix and the
    ''' entry. The entry suffix matches the last segment of the Description path; here it is
    ''' ArticleName1 in both places. The grid shows the name, while the help text shows the path, so
    ''' keep the two in step when renaming.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleName1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName1 As String
        Get
            ' When the property grid paints the ArticleName1 row, its value cell is filled from
            ' this getter, so a stored "Name 1" shows as exactly "Name 1". Reading has no side
            ' effect and returns the same reference until the next set.
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName1
        End Get
        Set(value As String)
            ' This setter writes only the ArticleName1 field, so setting it never changes
            ' ArticleName2 to ArticleName5, and each of the five keeps its own caption.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName1 = value
        End Set
    End Property

    ''' <summary>
    ''' The category argument must read Workflow_Computer exactly as in the other entries. A variant
    ''' such as "Workflow Computer" with a space would put this row under a second heading of its
    ''' own.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleName2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName2 As String
        Get
            ' The getter and setter of a block must name the same field. If one of the two lines
            ' pointed at another entry's field, edits to this row would land in that field while
            ' the row kept showing its old text.
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName2
        End Get
        Set(value As String)
            ' Because .NET strings are immutable, the caller cannot change the stored caption
            ' after this assignment; only another call to this setter replaces it.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName2 = value
        End Set
    End Property

    ''' <summary>
    ''' For ArticleName3 the help text path reads Konstanten, Computer, Fakturation, Kasse, Artikel,
    ''' ArticleName3. Among the article entries only the last segment differs from one caption to
    ''' the next.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleName3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName3 As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName3
        End Get
        Set(value As String)
            ' No lock is taken. Writing a string reference is atomic in .NET, so a reader on
            ' another thread sees either the old caption or the new one, never a mix of both.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName3 = value
        End Set
    End Property

    ''' <summary>
    ''' If the grid sorts rows alphabetically within a category, this row falls between ArticleName3
    ''' and ArticleName5. ArticleCode, starting "ArticleC", sorts ahead of ArticleName1, starting
    ''' "ArticleN", whatever their order in this file.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleName4' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName4 As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName4
        End Get
        Set(value As String)
            ' The last write wins. Setting "A" and then "B" leaves "B", and nothing records that
            ' "A" was ever stored.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName4 = value
        End Set
    End Property

    ''' <summary>
    ''' ArticleName1 to ArticleName5 are five separate captions rather than an indexed list. A sixth
    ''' name would need its own property, backing field and attributes.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleName5' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName5 As String
        Get
            ' ArticleName5 is the highest numbered name caption. Like the ArticleName1 getter,
            ' this one returns the field for its own number only.
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName5
        End Get
        Set(value As String)
            ' Setting the caption to the value it already holds changes nothing that can be
            ' observed, because the setter neither compares the old and new values nor reports the
            ' call.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleName5 = value
        End Set
    End Property

    ''' <summary>
    ''' ArticleNumber and DistributorArticleNumber are separate captions with separate fields.
    ''' Editing one in the grid leaves the other's text as it was.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleNumber' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleNumber As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleNumber
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' ArticleCode is one more independent caption. Its row is read and written like
    ''' ArticleNumber's, with no link between the two values.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleCode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleCode As String
        Get
            ' Returning the field directly means that reading the ArticleCode caption involves no
            ' lookup or formatting, and the grid can read it on every repaint without changing any
            ' state.
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleCode
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' ArticleType and ProductType are two distinct captions, so the grid shows two rows and each
    ''' setter touches only its own field.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ArticleType' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleType As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleType
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ArticleType = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ProductType' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ProductType As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ProductType
        End Get
        Set(value As String)
            ' An edit committed in the grid's ProductType row arrives here as value and replaces
            ' the field at once. This class keeps no pending or undo copy of the earlier text.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' DistributorMatchcode here and ManufacturerMatchcode further down share the Matchcode suffix
    ''' but have different prefixes, so they are separate rows, fields and help texts.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - DistributorMatchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_DistributorMatchcode As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_DistributorMatchcode
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_DistributorMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This row and DistributorMatchcode both start with Distributor, so with alphabetical sorting
    ''' they sit next to each other. DistributorArticleNumber comes first because "A" precedes "M".
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - DistributorArticleNumber' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_DistributorArticleNumber As String
        Get
            ' DistributorArticleNumber reads only its own field. ArticleNumber is stored
            ' separately and is not consulted here, even when this field is empty.
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_DistributorArticleNumber
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute named Category and the entry named Category are unrelated. The attribute's
    ''' argument stays Workflow_Computer, while the entry's caption is the text stored in the
    ''' backing field.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - Category' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_Category As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_Category
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_Category = value
        End Set
    End Property

    ''' <summary>
    ''' SalesTax is a String property, so it holds caption text only and no numeric rate or amount.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - SalesTax' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_SalesTax As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_SalesTax
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' ManufacturerMatchcode and ManufacturingCountry share the Manufactur start, so with
    ''' alphabetical sorting they appear side by side. ManufacturerMatchcode comes first, since "e"
    ''' precedes "i" at the first differing letter.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ManufacturerMatchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ManufacturerMatchcode As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ManufacturerMatchcode
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ManufacturerMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' ManufacturingCountry's help text is the last one with the Artikel segment. The next entry's
    ''' path keeps the same Konstanten, Computer, Fakturation, Kasse start and changes only the
    ''' segment after it.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Artikel - ManufacturingCountry' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_ArticleInfoField_ManufacturingCountry As String
        Get
            Return _WorkflowComputer_Billing_Cash_ArticleInfoField_ManufacturingCountry
        End Get
        Set(value As String)
            ' An empty string passed here replaces any earlier caption completely, and the
            ' previous text is not kept anywhere in this class.
            _WorkflowComputer_Billing_Cash_ArticleInfoField_ManufacturingCountry = value
        End Set
    End Property

    ''' <summary>
    ''' The customer list starts here. It is marked by the Kunde segment of the Description path and
    ''' the CustomerInfoField prefix of the name. Like the article list, it opens with a None entry.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - None' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_None As String
        Get
            ' The customer None caption is read from its own field, so it can differ from the
            ' article None caption even though both rows end in None.
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_None
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_None = value
        End Set
    End Property

    ''' <summary>
    ''' Company1 to Company3 and OtherInfo1 to OtherInfo3 also appear in the agent list with the
    ''' same suffixes. The two lists keep separate properties and fields, so changing a customer
    ''' caption leaves the matching agent caption as it is.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - Company1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_Company1 As String
        Get
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_Company1
        End Get
        Set(value As String)
            ' Company1 to Company3 are three independent fields. Setting Company2 to an empty
            ' string leaves Company1 and Company3 untouched.
            _WorkflowComputer_Billing_Cash_CustomerInfoField_Company1 = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - Company2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_Company2 As String
        Get
            ' Customer Company2 returns only its own field. No shared Company caption exists from
            ' which the three numbered rows are derived.
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_Company2
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_Company2 = value
        End Set
    End Property

    ''' <summary>
    ''' Company3's help text ends in Company3 under the Kunde segment. The agent block reuses the
    ''' suffix under Vertreter, and that segment is all that tells the two help texts apart.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - Company3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_Company3 As String
        Get
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_Company3
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_Company3 = value
        End Set
    End Property

    ''' <summary>
    ''' With alphabetical sorting the customer rows run Company1, Company2, Company3,
    ''' CustomerNumber, CustomerType, None, then OtherInfo1 to OtherInfo3, because "Com" precedes
    ''' "Cus".
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - CustomerNumber' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_CustomerNumber As String
        Get
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_CustomerNumber
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Without this attribute list the property would still be public, but the grid would place it
    ''' under its default Misc heading and show no help text for it.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - CustomerType' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_CustomerType As String
        Get
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_CustomerType
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_CustomerType = value
        End Set
    End Property

    ''' <summary>
    ''' OtherInfo1 to OtherInfo3 follow the same numbered pattern as Company1 to Company3. Each
    ''' number has its own field, so the three captions can be set independently and in any order.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - OtherInfo1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo1 As String
        Get
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo1
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo1 = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - OtherInfo2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo2 As String
        Get
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo2
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo2 = value
        End Set
    End Property

    ''' <summary>
    ''' OtherInfo3 closes the customer entries; its Description path is the last one with the Kunde
    ''' segment.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Kunde - OtherInfo3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo3 As String
        Get
            Return _WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo3
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_CustomerInfoField_OtherInfo3 = value
        End Set
    End Property

    ''' <summary>
    ''' The agent list starts here. It is marked by the Vertreter segment of the Description path
    ''' and the AgentInfoField prefix. It has the same entries as the customer list, with
    ''' AgentNumber and AgentType in place of CustomerNumber and CustomerType.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - None' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_None As String
        Get
            ' Agent None reads its own field. The article, customer and user None captions each
            ' come from a different field, so the four None rows can show four different texts.
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_None
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_None = value
        End Set
    End Property

    ''' <summary>
    ''' Only the Vertreter segment distinguishes this help text from the customer Company1 text, so
    ''' the row name, with its AgentInfoField prefix, is what tells the two rows apart in the grid.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - Company1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_Company1 As String
        Get
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_Company1
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_Company1 = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - Company2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_Company2 As String
        Get
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_Company2
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_Company2 = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - Company3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_Company3 As String
        Get
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_Company3
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_Company3 = value
        End Set
    End Property

    ''' <summary>
    ''' AgentNumber and AgentType take the positions that CustomerNumber and CustomerType hold in
    ''' the customer list. Keeping the order alike makes the two lists easy to compare in the grid.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - AgentNumber' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_AgentNumber As String
        Get
            ' This getter reads the AgentNumber field only. CustomerNumber and UserNumber are kept
            ' in their own fields and are not consulted here.
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_AgentNumber
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_AgentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' With alphabetical sorting, AgentInfoField rows come ahead of ArticleInfoField rows, since
    ''' "Ag" precedes "Ar", so the agent entries show first under the Workflow_Computer heading.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - AgentType' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_AgentType As String
        Get
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_AgentType
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_AgentType = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - OtherInfo1' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo1 As String
        Get
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo1
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo1 = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - OtherInfo2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo2 As String
        Get
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo2
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo2 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last agent block. Its help text is the last one with the Vertreter segment, and
    ''' its name shares the OtherInfo3 suffix with the customer entry above.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Vertreter - OtherInfo3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo3 As String
        Get
            Return _WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo3
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_AgentInfoField_OtherInfo3 = value
        End Set
    End Property

    ''' <summary>
    ''' The user list starts here. It is marked by the Benutzer segment and the UserInfoField
    ''' prefix. Unlike the customer and agent lists, it has no Company or OtherInfo entries, only
    ''' None, the two name parts, the number and the type.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - None' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_None As String
        Get
            ' User None, like the other three None entries, returns its own field, so clearing it
            ' leaves the article, customer and agent None captions as they were.
            Return _WorkflowComputer_Billing_Cash_UserInfoField_None
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_UserInfoField_None = value
        End Set
    End Property

    ''' <summary>
    ''' LastName is declared before FirstName, but with alphabetical sorting the grid lists
    ''' FirstName first, since "F" precedes "L".
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - LastName' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_LastName As String
        Get
            ' LastName and FirstName are two fields and no combined caption is built from them
            ' here, so a screen that needs both must read both getters.
            Return _WorkflowComputer_Billing_Cash_UserInfoField_LastName
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_UserInfoField_LastName = value
        End Set
    End Property

    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - FirstName' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_FirstName As String
        Get
            Return _WorkflowComputer_Billing_Cash_UserInfoField_FirstName
        End Get
        Set(value As String)
            _WorkflowComputer_Billing_Cash_UserInfoField_FirstName = value
        End Set
    End Property

    ''' <summary>
    ''' UserNumber is one of four number captions, together with ArticleNumber, CustomerNumber and
    ''' AgentNumber, and each of them is held in its own field.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - UserNumber' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_UserNumber As String
        Get
            Return _WorkflowComputer_Billing_Cash_UserInfoField_UserNumber
        End Get
        Set(value As String)
            ' UserNumber's setter touches no other user caption, so setting it before or after
            ' LastName and FirstName gives the same result.
            _WorkflowComputer_Billing_Cash_UserInfoField_UserNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The four type captions, ArticleType, CustomerType, AgentType and UserType, are separate
    ''' properties. Nothing copies one into another, so each must be set on its own.
    ''' </summary>
    <Category("Workflow_Computer"),
     Description("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - UserType' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_UserType As String
        Get
            Return _WorkflowComputer_Billing_Cash_UserInfoField_UserType
        End Get
        Set(value As String)
            ' Callers that read the caption earlier keep the string they got. Only later reads of
            ' the getter see the new value.
            _WorkflowComputer_Billing_Cash_UserInfoField_UserType = value
        End Set
    End Property

End Class
