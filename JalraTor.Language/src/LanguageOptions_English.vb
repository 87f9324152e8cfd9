Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

	' Artikel

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_Headline As Text
		Get
			' The getter hands back the backing field exactly as stored, with no fallback
			' text. A caption that was never assigned comes back as whatever the field was
			' initialised to, which may be Nothing.
			Return _lbl_Article_Headline
		End Get
		Set
			' The setter accepts any value, including Nothing or an empty text, without
			' validation or change notification. Anything typed in the settings editor is kept
			' exactly as entered.
			_lbl_Article_Headline = Value
		End Set
	End Property

	''' <summary>
	''' Every property in this class repeats three attributes. Category groups it under
	''' "Article" in a property grid, and Description fills the grid's help pane.
	''' DesignerSerializationVisibility.Content makes designer serialization write the members
	''' of the returned object rather than treat it as a replaceable reference. A new caption
	''' needs the same attributes, or it shows up in another group, has no help text, or is
	''' serialized differently.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Kennung - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_Identifier_Headline As Text
		Get
			' The getter and setter of each property here must name the same backing field. If
			' they drifted apart, the property grid would show one caption while edits were saved
			' to another, and the compiler would not object as long as the field types fit.
			Return _lbl_Article_Identifier_Headline
		End Get
		Set
			' A Set block without a parameter list gets the implicit Value parameter, typed as the
			' property's own type, so only a Text, or something that converts to one, can be
			' assigned to this caption.
			_lbl_Article_Identifier_Headline = Value
		End Set
	End Property

	''' <summary>
	''' Every property here is an Overrides of a member of LanguageOptions. Renaming or removing
	''' one without changing the base class breaks the build, and adding one needs a matching
	''' overridable member there.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Hinterlegte Artikel - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_ShowDepositedArticle_Headline As Text
		Get
			' Because the property is an Overrides, code holding this object as a plain
			' LanguageOptions still reaches this getter, so the English caption stored here is
			' what any base-typed reader sees.
			Return _lbl_Article_ShowDepositedArticle_Headline
		End Get
		Set
			' Writing the deposited-article headline touches only its own field. The article
			' headline and the identifier headline keep their values, since each of the three
			' headlines is stored separately.
			_lbl_Article_ShowDepositedArticle_Headline = Value
		End Set
	End Property

	''' <summary>
	''' Matchcode has four independent entries in this class: this label caption,
	''' txt_Article_Matchcode, lsv_clm_Article_Matchcode and des_Article_Matchcode. Changing the
	''' matchcode wording everywhere means editing every one that should match.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Matchcode' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_Matchcode As Text
		Get
			' The label caption is read from its own field alone, so an edit made to the matchcode
			' column or text field caption never shows up through this getter.
			Return _lbl_Article_Matchcode
		End Get
		Set
			_lbl_Article_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' The distributor has a label, a text field and a list column caption, each with its own
	''' property. The des_ group has no plain distributor entry, only
	''' des_Article_ArticleNumberDistributor for the distributor's article number.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lieferant des Artikels' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_Distributor As Text
		Get
			Return _lbl_Article_Distributor
		End Get
		Set
			_lbl_Article_Distributor = Value
		End Set
	End Property

	''' <summary>
	''' The article number appears five times across the groups: lbl_Article_Number,
	''' txt_Article_Number, lsv_clm_Article_Number, des_Article_ArticleNumber and
	''' msg_Article_DoubleRecord_ArticleNumber. The des_ and msg_ names write ArticleNumber where
	''' the others write Article_Number, so a search for one spelling misses the other.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Nummer' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_Number As Text
		Get
			Return _lbl_Article_Number
		End Get
		Set
			' After this assignment the getter returns exactly the assigned value until the next
			' assignment, and no other property here writes this field.
			_lbl_Article_Number = Value
		End Set
	End Property

	''' <summary>
	''' The distributor article number is spelled DistributorArticleNumber in the lbl_, txt_,
	''' lsv_clm_ and msg_ names but ArticleNumberDistributor in
	''' des_Article_ArticleNumberDistributor, so a rename or a text search has to cover both word
	''' orders.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Nummer des Lieferanten' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_DistributorArticleNumber As Text
		Get
			Return _lbl_Article_DistributorArticleNumber
		End Get
		Set
			_lbl_Article_DistributorArticleNumber = Value
		End Set
	End Property

	''' <summary>
	''' The article code caption recurs as txt_Article_Code, lsv_clm_Article_Code,
	''' des_Article_ArticleCode and in the duplicate message msg_Article_DoubleRecord_ArticleCode,
	''' and each is stored apart from this label.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Code' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_Code As Text
		Get
			Return _lbl_Article_Code
		End Get
		Set
			_lbl_Article_Code = Value
		End Set
	End Property

	''' <summary>
	''' Going by the descriptions, ArticleType is the kind of article ("Artikel-Art") and
	''' ProductType the kind of goods ("Waren-Art"). They are two separate captions, and neither has
	''' a des_ text in this class, only label, text field and column captions.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_ArticleType As Text
		Get
			Return _lbl_Article_ArticleType
		End Get
		Set
			_lbl_Article_ArticleType = Value
		End Set
	End Property

	''' <summary>
	''' Category sets the group, not the position. Declaration order in this class does not decide
	''' where a caption appears in a sorted property grid, so a new entry can go anywhere in the
	''' file.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Waren-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Article_ProductType As Text
		Get
			Return _lbl_Article_ProductType
		End Get
		Set
			' The lbl_ and txt_ groups list the same seven subjects in the same order, from
			' Matchcode to ProductType, which makes a missing counterpart easy to spot.
			_lbl_Article_ProductType = Value
		End Set
	End Property

	''' <summary>
	''' The txt_ captions are overrides with their own backing fields, separate from the lbl_
	''' captions on the same subject. Changing a label text leaves the matching text field
	''' caption untouched.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Matchcode' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Matchcode As Text
		Get
			' This getter reads only the text field caption's own field, so it and
			' lbl_Article_Matchcode may hold different wording.
			Return _txt_Article_Matchcode
		End Get
		Set
			_txt_Article_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' The help text for the txt_ entries says "Textfeld" where the lbl_ entries say "Label". That
	''' word is the only cue in the help pane telling which of two same-named captions is being
	''' edited.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lieferant des Artikels' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Distributor As Text
		Get
			Return _txt_Article_Distributor
		End Get
		Set
			_txt_Article_Distributor = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Nummer' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Number As Text
		Get
			Return _txt_Article_Number
		End Get
		Set
			_txt_Article_Number = Value
		End Set
	End Property

	''' <summary>
	''' This caption is paired with lbl_Article_DistributorArticleNumber and
	''' lsv_clm_Article_DistributorArticleNumber by name only, and nothing here copies a value from
	''' one to another.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Nummer des Lieferanten' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_DistributorArticleNumber As Text
		Get
			Return _txt_Article_DistributorArticleNumber
		End Get
		Set
			_txt_Article_DistributorArticleNumber = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Code' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Code As Text
		Get
			Return _txt_Article_Code
		End Get
		Set
			_txt_Article_Code = Value
		End Set
	End Property

	''' <summary>
	''' Adding a subject in the style of ArticleType takes one lbl_, one txt_ and one lsv_clm_
	''' property, each with the three attributes and a base member to override.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_ArticleType As Text
		Get
			Return _txt_Article_ArticleType
		End Get
		Set
			_txt_Article_ArticleType = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Waren-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_ProductType As Text
		Get
			Return _txt_Article_ProductType
		End Get
		Set
			' This is the last txt_ caption for the seven subjects shared with lbl_. The
			' txt_Article_Description entries that follow have no lbl_ counterpart.
			_txt_Article_ProductType = Value
		End Set
	End Property

	''' <summary>
	''' The numbered descriptions 1 to 5 exist here, as list-view columns and as des_ texts.
	''' Keep the numbering in step across all three groups so each screen element picks up the
	''' matching caption.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Description1 As Text
		Get
			' Description 1 links to lsv_clm_Article_Description1 and des_Article_Description1
			' only through the number in the name. The des_ help text calls it "Bezeichnung 1",
			' while this one says "Artikelbezeichnung 1".
			Return _txt_Article_Description1
		End Get
		Set
			_txt_Article_Description1 = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Description2 As Text
		Get
			Return _txt_Article_Description2
		End Get
		Set
			_txt_Article_Description2 = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Description3 As Text
		Get
			Return _txt_Article_Description3
		End Get
		Set
			_txt_Article_Description3 = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 4' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Description4 As Text
		Get
			Return _txt_Article_Description4
		End Get
		Set
			_txt_Article_Description4 = Value
		End Set
	End Property

	''' <summary>
	''' The numbering stops at 5 in the txt_, lsv_clm_ and des_ groups alike, so a sixth description
	''' needs one new property in each of the three groups.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 5' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Article_Description5 As Text
		Get
			Return _txt_Article_Description5
		End Get
		Set
			_txt_Article_Description5 = Value
		End Set
	End Property

	''' <summary>
	''' chk_Article_Marking is the only checkbox caption and the only chk_ property in this class.
	''' It has no counterpart in the other groups, so it changes on its own.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Markierung' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Article_Marking As Text
		Get
			Return _chk_Article_Marking
		End Get
		Set
			' Like the lbl_ and txt_ captions, the checkbox caption is a Text with Content
			' serialization, unlike the String column captions that follow.
			_chk_Article_Marking = Value
		End Set
	End Property

	''' <summary>
	''' From here on, the list-view column captions are plain String rather than Text. Assigning
	''' a new value replaces the whole caption instead of changing members of an existing
	''' object.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Matchcode' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Matchcode As String
		Get
			' A String caption can be Nothing or "", and the setter stores either as given. With
			' the VB = operator Nothing equals "", while Is Nothing tells them apart, so a caller
			' checking for an unset column caption must choose the test that fits.
			Return _lsv_clm_Article_Matchcode
		End Get
		Set
			_lsv_clm_Article_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' Column captions for the descriptions are stored apart from txt_Article_Description1 to 5, so
	''' a list column can be titled differently from the matching text field.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Description1 As String
		Get
			Return _lsv_clm_Article_Description1
		End Get
		Set
			_lsv_clm_Article_Description1 = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Description2 As String
		Get
			Return _lsv_clm_Article_Description2
		End Get
		Set
			_lsv_clm_Article_Description2 = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Description3 As String
		Get
			Return _lsv_clm_Article_Description3
		End Get
		Set
			_lsv_clm_Article_Description3 = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 4' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Description4 As String
		Get
			Return _lsv_clm_Article_Description4
		End Get
		Set
			_lsv_clm_Article_Description4 = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 5' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Description5 As String
		Get
			Return _lsv_clm_Article_Description5
		End Get
		Set
			_lsv_clm_Article_Description5 = Value
		End Set
	End Property

	''' <summary>
	''' The lsv_clm_ group runs in a different order from lbl_ and txt_, with matchcode and
	''' descriptions first and distributor last. Overrides bind by name, so the order does not
	''' affect which base member each property replaces.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Nummer' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Number As String
		Get
			Return _lsv_clm_Article_Number
		End Get
		Set
			_lsv_clm_Article_Number = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Nummer des Lieferanten' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_DistributorArticleNumber As String
		Get
			Return _lsv_clm_Article_DistributorArticleNumber
		End Get
		Set
			_lsv_clm_Article_DistributorArticleNumber = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Code' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Code As String
		Get
			Return _lsv_clm_Article_Code
		End Get
		Set
			_lsv_clm_Article_Code = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_ArticleType As String
		Get
			Return _lsv_clm_Article_ArticleType
		End Get
		Set
			_lsv_clm_Article_ArticleType = Value
		End Set
	End Property

	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Waren-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_ProductType As String
		Get
			Return _lsv_clm_Article_ProductType
		End Get
		Set
			_lsv_clm_Article_ProductType = Value
		End Set
	End Property

	''' <summary>
	''' Although it comes last in this group, the distributor column caption belongs with
	''' lbl_Article_Distributor and txt_Article_Distributor by name, not by position.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lieferant des Artikels' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Article_Distributor As String
		Get
			Return _lsv_clm_Article_Distributor
		End Get
		Set
			' Assigning a plain String here replaces the previous caption. Code that kept the old
			' String still holds the old text, since .NET strings cannot be changed in place.
			_lsv_clm_Article_Distributor = Value
		End Set
	End Property

	''' <summary>
	''' The description is joined with vbNewLine, so the help pane shows it on two lines. The
	''' second line tells translators to write the placeholder #return# where a line break
	''' belongs. The setter keeps that token literally in the stored message, so a typed
	''' #return# stays in the text as written.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Löschen des aktuellen Artikels' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_Delete As String
		Get
			' The getter returns the message with any #return# tokens still in place. For example,
			' a stored "A#return#B" comes back as the same 10 characters: one letter, eight for
			' the token, then one letter.
			Return _msg_Article_Delete
		End Get
		Set
			_msg_Article_Delete = Value
		End Set
	End Property

	''' <summary>
	''' Attribute arguments must be constant expressions. vbNewLine is a constant, so the
	''' concatenated description is folded at compile time, whereas Environment.NewLine is a
	''' property and would not compile in this position.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Daten unter Optionen beim Kopieren des Artikels mitkopieren' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_Copy As String
		Get
			Return _msg_Article_Copy
		End Get
		Set
			' The copy question is stored separately from the delete question. Both allow the
			' #return# placeholder, going by their descriptions, and neither setter looks for it.
			_msg_Article_Copy = Value
		End Set
	End Property

	''' <summary>
	''' Going by their descriptions, these three messages cover an already existing article
	''' number, distributor article number and article code. Each duplicate case has its own
	''' text so the three can be worded separately.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Artikel-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_DoubleRecord_ArticleNumber As String
		Get
			' The three duplicate messages carry the same #return# note in their descriptions, so
			' the same placeholder convention applies to each of them.
			Return _msg_Article_DoubleRecord_ArticleNumber
		End Get
		Set
			_msg_Article_DoubleRecord_ArticleNumber = Value
		End Set
	End Property

	''' <summary>
	''' This message concerns the distributor article number, the same subject as the lbl_ and txt_
	''' DistributorArticleNumber captions, but it is a String message rather than a Text caption.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Lieferant Artikel-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_DoubleRecord_DistributorArticleNumber As String
		Get
			Return _msg_Article_DoubleRecord_DistributorArticleNumber
		End Get
		Set
			_msg_Article_DoubleRecord_DistributorArticleNumber = Value
		End Set
	End Property

	''' <summary>
	''' This message is linked to lbl_Article_Code, txt_Article_Code, lsv_clm_Article_Code and
	''' des_Article_ArticleCode only by name, so changing the code's on-screen wording does not
	''' change it.
	''' </summary>
	<System.ComponentModel.Category("Article")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Artikel-Code - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Article_DoubleRecord_ArticleCode As String
		Get
			Return _msg_Article_DoubleRecord_ArticleCode
		End Get
		Set
			_msg_Article_DoubleRecord_ArticleCode = Value
		End Set
	End Property

	''' <summary>
	''' The des_ properties carry only Category and Description, so they use the default
	''' designer serialization rather than Content. The shorter ComponentModel qualifier names
	''' the same System.ComponentModel attribute types used above.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Identifikation' an.")>
	Public Overrides Property des_Article_IdentNumber As String
		Get
			' des_Article_IdentNumber has no lbl_, txt_ or lsv_clm_ counterpart here. Its
			' description asks for a text for the article identification.
			Return _des_Article_IdentNumber
		End Get
		Set
			_des_Article_IdentNumber = Value
		End Set
	End Property

	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Artikel-Nummer' an.")>
	Public Overrides Property des_Article_ArticleNumber As String
		Get
			' des_Article_ArticleNumber is the des_ counterpart of lbl_Article_Number. The doubled
			' "Article" in its name is as declared and must be kept wherever it is referenced.
			Return _des_Article_ArticleNumber
		End Get
		Set
			_des_Article_ArticleNumber = Value
		End Set
	End Property

	''' <summary>
	''' The word order ArticleNumberDistributor is this override's name and must match the base
	''' member exactly, not the DistributorArticleNumber spelling the other groups use.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Lieferant Artikel-Nummer' an.")>
	Public Overrides Property des_Article_ArticleNumberDistributor As String
		Get
			Return _des_Article_ArticleNumberDistributor
		End Get
		Set
			_des_Article_ArticleNumberDistributor = Value
		End Set
	End Property

	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Artikel-Code' an.")>
	Public Overrides Property des_Article_ArticleCode As String
		Get
			Return _des_Article_ArticleCode
		End Get
		Set
			_des_Article_ArticleCode = Value
		End Set
	End Property

	''' <summary>
	''' This is the fourth and last matchcode entry. Like the other des_ texts, it is a String
	''' without Content serialization.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Matchcode' an.")>
	Public Overrides Property des_Article_Matchcode As String
		Get
			Return _des_Article_Matchcode
		End Get
		Set
			_des_Article_Matchcode = Value
		End Set
	End Property

	''' <summary>
	''' These five description texts follow the same 1 to 5 numbering as the txt_ and lsv_clm_
	''' description captions.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Bezeichnung 1' an.")>
	Public Overrides Property des_Article_Description1 As String
		Get
			Return _des_Article_Description1
		End Get
		Set
			_des_Article_Description1 = Value
		End Set
	End Property

	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Bezeichnung 2' an.")>
	Public Overrides Property des_Article_Description2 As String
		Get
			Return _des_Article_Description2
		End Get
		Set
			_des_Article_Description2 = Value
		End Set
	End Property

	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Bezeichnung 3' an.")>
	Public Overrides Property des_Article_Description3 As String
		Get
			Return _des_Article_Description3
		End Get
		Set
			_des_Article_Description3 = Value
		End Set
	End Property

	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Bezeichnung 4' an.")>
	Public Overrides Property des_Article_Description4 As String
		Get
			Return _des_Article_Description4
		End Get
		Set
			_des_Article_Description4 = Value
		End Set
	End Property

	''' <summary>
	''' This is the last of the five numbered texts. des_Article_MaterialGroup follows and is not
	''' part of the numbered series.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Bezeichnung 5' an.")>
	Public Overrides Property des_Article_Description5 As String
		Get
			Return _des_Article_Description5
		End Get
		Set
			_des_Article_Description5 = Value
		End Set
	End Property

	''' <summary>
	''' The material group text and every des_ entry after it exist only in this group, with no
	''' label, text field, column caption or message alongside, so each is edited in one place.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Warengruppe' an.")>
	Public Overrides Property des_Article_MaterialGroup As String
		Get
			Return _des_Article_MaterialGroup
		End Get
		Set
			_des_Article_MaterialGroup = Value
		End Set
	End Property

	''' <summary>
	''' The property holds wording only. No amount is stored here and nothing formats one, so
	''' currency and decimal layout play no part in this class.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - V.K.-Brutto' an.")>
	Public Overrides Property des_Article_GrossPrice As String
		Get
			Return _des_Article_GrossPrice
		End Get
		Set
			_des_Article_GrossPrice = Value
		End Set
	End Property

	''' <summary>
	''' BaseUnit is described as the purchasing unit ("Einkaufseinheit") and pairs with BasePrice,
	''' which is described as the purchase price. SalesUnit is described as the sales unit.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Einkaufseinheit' an.")>
	Public Overrides Property des_Article_BaseUnit As String
		Get
			Return _des_Article_BaseUnit
		End Get
		Set
			_des_Article_BaseUnit = Value
		End Set
	End Property

	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Verkaufseinheit' an.")>
	Public Overrides Property des_Article_SalesUnit As String
		Get
			Return _des_Article_SalesUnit
		End Get
		Set
			_des_Article_SalesUnit = Value
		End Set
	End Property

	''' <summary>
	''' The quantity unit text is separate from both the purchasing and the sales unit texts, so all
	''' three unit labels can be worded independently.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Mengeneinheit' an.")>
	Public Overrides Property des_Article_QuantityUnit As String
		Get
			Return _des_Article_QuantityUnit
		End Get
		Set
			_des_Article_QuantityUnit = Value
		End Set
	End Property

	''' <summary>
	''' BasePrice is described as the purchase price and SalesPrice as the sales price. GrossPrice
	''' above has its own description, "V.K.-Brutto", and its own field.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Einkaufspreis' an.")>
	Public Overrides Property des_Article_BasePrice As String
		Get
			Return _des_Article_BasePrice
		End Get
		Set
			_des_Article_BasePrice = Value
		End Set
	End Property

	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Verkaufspreis' an.")>
	Public Overrides Property des_Article_SalesPrice As String
		Get
			Return _des_Article_SalesPrice
		End Get
		Set
			_des_Article_SalesPrice = Value
		End Set
	End Property

	''' <summary>
	''' The VAT rate ("MwSt.-Satz") is held here as a caption String, not a number, so no percentage
	''' value or range is checked or stored.
	''' </summary>
	<ComponentModel.Category("Article")>
	<ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - MwSt.-Satz' an.")>
	Public Overrides Property des_Article_SalesTax As String
		Get
			Return _des_Article_SalesTax
		End Get
		Set
			' The setter keeps the text as given. A view already showing the old wording keeps it
			' until it reads the property again.
			_des_Article_SalesTax = Value
		End Set
	End Property

End Class
