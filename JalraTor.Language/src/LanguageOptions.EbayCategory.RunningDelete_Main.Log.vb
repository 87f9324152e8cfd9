' Holds the localizable captions and message texts for the running-delete dialog, the eBay
' category editor, the eBay settings on the workflow program page, the change-history list and the
' eBay article export, as one part of the partial LanguageOptions class. Every member is a private
' backing field paired with an Overridable property whose getter returns the field and whose
' setter writes it. Each value therefore lives only in that field and is shared by all code
' holding the same LanguageOptions instance. The Category, Description and
' DesignerSerializationVisibility attributes on each property control how it is grouped, explained
' and persisted when the object is edited in a designer or PropertyGrid. The two export button
' setters ignore Nothing, while every other setter stores whatever it receives.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Language - Application - RunningDelete - Main"

#Region "rad_RunningDelete_Main_SelectionUser"

    ''' <summary>
    ''' Caption for the employee choice among the running-delete radio buttons. It is one of four
    ''' sibling captions (user, producer, object, article) that share the RunningDelete_Main
    ''' category, so a translator editing them in a PropertyGrid sees them side by side. Until
    ''' assigned, the field holds its type's default value, and the getter returns that unchanged.
    ''' </summary>
    Private _rad_RunningDelete_Main_SelectionUser As Global.JalraTor.Language.Text

    ''' <summary>
    ''' Category places this property under the RunningDelete_Main heading in a PropertyGrid, and
    ''' Description fills the grid's help text. DesignerSerializationVisibility.Content tells the
    ''' designer serializer to write out the members of the assigned object rather than a reference
    ''' to it, which is how the nested caption value is persisted.
    ''' </summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionUser As Global.JalraTor.Language.Text
        Get
            ' There is no lazy creation and no fallback text. Reading before any assignment yields
            ' the default value, so code that displays this caption has to cope with a missing
            ' one.
            Return Me._rad_RunningDelete_Main_SelectionUser
        End Get
        Set(value As Global.JalraTor.Language.Text)
            ' The setter stores the value as given, Nothing included, so a caption can be cleared
            ' through this property. Compare the export button setters further down, which reject
            ' Nothing.
            Me._rad_RunningDelete_Main_SelectionUser = value
        End Set
    End Property

#End Region

#Region "rad_RunningDelete_Main_SelectionProducer"

    ''' <summary>
    ''' Producer caption in the same radio button group. Its field, attributes and accessors mirror
    ''' the user caption exactly, so a change to how one of these four captions is stored or
    ''' described should be repeated for the others to keep the group consistent.
    ''' </summary>
    Private _rad_RunningDelete_Main_SelectionProducer As Global.JalraTor.Language.Text

    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Hersteller' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionProducer As Global.JalraTor.Language.Text
        Get
            ' Returns the stored caption with no copy or transformation, so a caller that changes
            ' the returned object's members changes what every later reader sees, if the type is a
            ' reference type.
            Return Me._rad_RunningDelete_Main_SelectionProducer
        End Get
        Set(value As Global.JalraTor.Language.Text)
            Me._rad_RunningDelete_Main_SelectionProducer = value
        End Set
    End Property

#End Region

#Region "rad_RunningDelete_Main_SelectionObject"

    ''' <summary>
    ''' Object caption, the third of the four running-delete radio button texts. It is stored and
    ''' read exactly like its siblings.
    ''' </summary>
    Private _rad_RunningDelete_Main_SelectionObject As Global.JalraTor.Language.Text

    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Objekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionObject As Global.JalraTor.Language.Text
        Get
            Return Me._rad_RunningDelete_Main_SelectionObject
        End Get
        Set(value As Global.JalraTor.Language.Text)
            ' Plain assignment: the last value written wins, and no change notification is raised,
            ' so a form that already shows the old caption keeps it until it reads the property
            ' again.
            Me._rad_RunningDelete_Main_SelectionObject = value
        End Set
    End Property

#End Region

#Region "rad_RunningDelete_Main_SelectionArticle"

    ''' <summary>
    ''' Article caption, the last of the four radio button texts for choosing which kind of marked
    ''' master records the running delete works on.
    ''' </summary>
    Private _rad_RunningDelete_Main_SelectionArticle As Global.JalraTor.Language.Text

    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_RunningDelete_Main_SelectionArticle As Global.JalraTor.Language.Text
        Get
            Return Me._rad_RunningDelete_Main_SelectionArticle
        End Get
        Set(value As Global.JalraTor.Language.Text)
            ' As with the other three captions, there is no validation, and Nothing is accepted.
            Me._rad_RunningDelete_Main_SelectionArticle = value
        End Set
    End Property

#End Region

#Region "msg_RunningDelete_Main_NoSelection"

    ''' <summary>
    ''' The messages are plain String values, unlike the radio button captions above, which use
    ''' Global.JalraTor.Language.Text.
    ''' </summary>
    Private _msg_RunningDelete_Main_NoSelection As String

    ''' <summary>
    ''' The Description is built from two string pieces joined with vbNewLine, so the placeholder
    ''' hint for #return# appears on its own line below the main text in the help area.
    ''' </summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Noch keine Auswahl getroffen' ein." & vbNewLine &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Main_NoSelection As String
        Get
            ' Returned verbatim: a #return# token in the stored text stays as literal characters,
            ' because this getter performs no substitution. For example, setting "Nothing
            ' selected#return#Choose a type" reads back exactly that string.
            Return Me._msg_RunningDelete_Main_NoSelection
        End Get
        Set(value As String)
            Me._msg_RunningDelete_Main_NoSelection = value
        End Set
    End Property

#End Region

#Region "msg_RunningDelete_Main_Start"

    ''' <summary>
    ''' Message text for starting the running deletions. Like the other messages in this group, it
    ''' is a plain String that may contain the #return# token named in its Description.
    ''' </summary>
    Private _msg_RunningDelete_Main_Start As String

    ''' <summary>
    ''' The attribute set is identical to the captions above, so this message is listed under the
    ''' same RunningDelete_Main heading as the radio buttons and not in a separate message group.
    ''' </summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Löschungen fortlaufend starten' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Main_Start As String
        Get
            Return Me._msg_RunningDelete_Main_Start
        End Get
        Set(value As String)
            ' Any string is accepted, including one without the #return# token. The placeholder is
            ' optional for the stored text.
            Me._msg_RunningDelete_Main_Start = value
        End Set
    End Property

#End Region

#Region "msg_RunningDelete_Main_Ok"

    ''' <summary>
    ''' Success message after the deletions were carried out. Besides #return#, its Description
    ''' names #ds#, which stands for the number of deleted records.
    ''' </summary>
    Private _msg_RunningDelete_Main_Ok As String

    ''' <summary>
    ''' The two placeholders are separated by a pipe in the Description. A translation must keep
    ''' #ds# spelled exactly this way, because the stored text is the only place where the token can
    ''' appear.
    ''' </summary>
    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Löschungen wurden vollzogen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch | #ds# - für Anzahl der gelöschte Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Main_Ok As String
        Get
            ' With a stored value "Done:#return##ds# records", the getter hands back that text
            ' untouched. Putting a count such as 7 in place of #ds# is not done here.
            Return Me._msg_RunningDelete_Main_Ok
        End Get
        Set(value As String)
            Me._msg_RunningDelete_Main_Ok = value
        End Set
    End Property

#End Region

#Region "msg_RunningDelete_Main_Execute"

    ''' <summary>
    ''' Query text shown before the deletion is carried out. Its #ds# placeholder is described as
    ''' the number of records, not deleted records, because it belongs to the confirmation question
    ''' rather than the result.
    ''' </summary>
    Private _msg_RunningDelete_Main_Execute As String

    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Abfrage - Löschung vollziehen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Main_Execute As String
        Get
            ' No formatting happens here either. Both the query and the success message return
            ' their raw templates, tokens included.
            Return Me._msg_RunningDelete_Main_Execute
        End Get
        Set(value As String)
            Me._msg_RunningDelete_Main_Execute = value
        End Set
    End Property

#End Region

#Region "msg_RunningDelete_Main_QuestionEnd"

    ''' <summary>
    ''' Query text that asks whether the running deletions should be saved. Its Description calls it
    ''' a query (Abfrage) rather than a message, although it is stored the same way as the other
    ''' texts.
    ''' </summary>
    Private _msg_RunningDelete_Main_QuestionEnd As String

    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Löschungen fortlaufend - Löschungen speichern' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Main_QuestionEnd As String
        Get
            Return Me._msg_RunningDelete_Main_QuestionEnd
        End Get
        Set(value As String)
            Me._msg_RunningDelete_Main_QuestionEnd = value
        End Set
    End Property

#End Region

#Region "msg_RunningDelete_Main_Rollback"

    ''' <summary>
    ''' Text for the cancelled case of the running deletions. It sits beside the End text, which
    ''' covers the completed case.
    ''' </summary>
    Private _msg_RunningDelete_Main_Rollback As String

    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Löschungen fortlaufend - abgebrochen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Main_Rollback As String
        Get
            Return Me._msg_RunningDelete_Main_Rollback
        End Get
        Set(value As String)
            ' The setter accepts Nothing, so a missing rollback text reads back as Nothing rather
            ' than as an empty string.
            Me._msg_RunningDelete_Main_Rollback = value
        End Set
    End Property

#End Region

#Region "msg_RunningDelete_Main_End"

    ''' <summary>
    ''' Text for the case where the running deletions have completed. It is the last member of the
    ''' RunningDelete_Main group.
    ''' </summary>
    Private _msg_RunningDelete_Main_End As String

    <Category("RunningDelete_Main")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der markierten Stammsätze - Löschungen fortlaufend - abgeschlossen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Main_End As String
        Get
            Return Me._msg_RunningDelete_Main_End
        End Get
        Set(value As String)
            Me._msg_RunningDelete_Main_End = value
        End Set
    End Property

#End Region


#End Region


#Region "Language - Application - EbayCategory"

#Region "btn_EbayCategory"

    ''' <summary>
    ''' The eBay category button caption is typed TextType, while the labels, the text field and the
    ''' list view caption of this screen are typed Text. Keep that split when adding a sibling so it
    ''' matches its neighbours.
    ''' </summary>
    Private _btn_EbayCategory As TextType

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ebay-Kategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_EbayCategory As TextType
        Get
            Return Me._btn_EbayCategory
        End Get
        Set(value As TextType)
            Me._btn_EbayCategory = value
        End Set
    End Property

#End Region

#Region "lbl_EbayCategory_Headline"

    ''' <summary>
    ''' Main headline label of the eBay category screen, listed under the EbayCategory category
    ''' together with the button and messages that follow.
    ''' </summary>
    Private _lbl_EbayCategory_Headline As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayCategory_Headline As Text
        Get
            Return Me._lbl_EbayCategory_Headline
        End Get
        Set(value As Text)
            Me._lbl_EbayCategory_Headline = value
        End Set
    End Property

#End Region

#Region "lbl_EbayCategory_Headline_Register"

    ''' <summary>
    ''' Headline for the listing. It is the first of three headline variants (Register, Search,
    ''' Selection).
    ''' </summary>
    Private _lbl_EbayCategory_Headline_Register As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayCategory_Headline_Register As Text
        Get
            Return Me._lbl_EbayCategory_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_EbayCategory_Headline_Register = value
        End Set
    End Property

#End Region

#Region "lbl_EbayCategory_Headline_Search"

    ''' <summary>
    ''' The Search and Selection headlines carry the same Description as the Register headline, so
    ''' in a PropertyGrid only the property name tells these three apart.
    ''' </summary>
    Private _lbl_EbayCategory_Headline_Search As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayCategory_Headline_Search As Text
        Get
            Return Me._lbl_EbayCategory_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_EbayCategory_Headline_Search = value
        End Set
    End Property

#End Region

#Region "lbl_EbayCategory_Headline_Selection"

    ''' <summary>
    ''' Selection headline. Its field and accessors are identical to the two variants above.
    ''' </summary>
    Private _lbl_EbayCategory_Headline_Selection As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayCategory_Headline_Selection As Text
        Get
            Return Me._lbl_EbayCategory_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_EbayCategory_Headline_Selection = value
        End Set
    End Property

#End Region

#Region "lbl_EbayCategory_Name"

    Private _lbl_EbayCategory_Name As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayCategory_Name As Text
        Get
            Return Me._lbl_EbayCategory_Name
        End Get
        Set(value As Text)
            Me._lbl_EbayCategory_Name = value
        End Set
    End Property

#End Region

#Region "lbl_EbayCategory_Interface_Headline"

    ''' <summary>
    ''' Headline and info labels for the interface part of the eBay category screen. The
    ''' ReplicationInfo label below is described only as "Info".
    ''' </summary>
    Private _lbl_EbayCategory_Interface_Headline As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Interface - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayCategory_Interface_Headline As Text
        Get
            Return Me._lbl_EbayCategory_Interface_Headline
        End Get
        Set(value As Text)
            Me._lbl_EbayCategory_Interface_Headline = value
        End Set
    End Property

#End Region

#Region "lbl_EbayCategory_Interface_ReplicationInfo"

    Private _lbl_EbayCategory_Interface_ReplicationInfo As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Interface - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayCategory_Interface_ReplicationInfo As Text
        Get
            Return Me._lbl_EbayCategory_Interface_ReplicationInfo
        End Get
        Set(value As Text)
            Me._lbl_EbayCategory_Interface_ReplicationInfo = value
        End Set
    End Property

#End Region

#Region "txt_EbayCategory_Name"

    ''' <summary>
    ''' Caption for the text field holding the category name. It is a separate entry from the Name
    ''' label above, so the label and the field can be translated independently.
    ''' </summary>
    Private _txt_EbayCategory_Name As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ebay-Kategorie - Kategorie-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_EbayCategory_Name As Text
        Get
            Return Me._txt_EbayCategory_Name
        End Get
        Set(value As Text)
            Me._txt_EbayCategory_Name = value
        End Set
    End Property

#End Region

#Region "lsv_EbayCategory"

    ''' <summary>
    ''' Caption for the list view itself is typed Text, while the caption for each of its columns
    ''' below is a plain String.
    ''' </summary>
    Private _lsv_EbayCategory As Text

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Ebay-Kategorie - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_EbayCategory As Text
        Get
            Return Me._lsv_EbayCategory
        End Get
        Set(value As Text)
            Me._lsv_EbayCategory = value
        End Set
    End Property

#End Region

#Region "lsv_clm_EbayCategory_Name"

    ''' <summary>
    ''' Header text for the name column of the category list. It is read and written as a bare
    ''' String with no placeholder support mentioned.
    ''' </summary>
    Private _lsv_clm_EbayCategory_Name As String

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ebay-Kategorie - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_EbayCategory_Name As String
        Get
            Return Me._lsv_clm_EbayCategory_Name
        End Get
        Set(value As String)
            Me._lsv_clm_EbayCategory_Name = value
        End Set
    End Property

#End Region

#Region "lsv_clm_EbayCategory_Id"

    ''' <summary>
    ''' Header text for the ID column. It is stored independently of the name column, so either can
    ''' be renamed without affecting the other.
    ''' </summary>
    Private _lsv_clm_EbayCategory_Id As String

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ebay-Kategorie - ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_EbayCategory_Id As String
        Get
            Return Me._lsv_clm_EbayCategory_Id
        End Get
        Set(value As String)
            Me._lsv_clm_EbayCategory_Id = value
        End Set
    End Property

#End Region

#Region "msg_EbayCategory_Delete"

    ''' <summary>
    ''' Confirmation message for deleting an eBay category. Its only documented placeholder is
    ''' #return#.
    ''' </summary>
    Private _msg_EbayCategory_Delete As String

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Nachricht für 'Ebay-Kategorie - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EbayCategory_Delete As String
        Get
            Return Me._msg_EbayCategory_Delete
        End Get
        Set(value As String)
            Me._msg_EbayCategory_Delete = value
        End Set
    End Property

#End Region

#Region "msg_EbayCategory_Killed"

    ''' <summary>
    ''' Message for a record that was already deleted. Its Description lists three placeholders,
    ''' separated by commas: #return#, #Zeit# for the deletion date and time, and #Benutzer# for the
    ''' user who deleted it.
    ''' </summary>
    Private _msg_EbayCategory_Killed As String

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Nachricht für 'Ebay-Kategorie - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EbayCategory_Killed As String
        Get
            ' The getter returns the template as stored. For example, "Deleted on #Zeit# by
            ' #Benutzer#" comes back with both tokens still in place.
            Return Me._msg_EbayCategory_Killed
        End Get
        Set(value As String)
            Me._msg_EbayCategory_Killed = value
        End Set
    End Property

#End Region

#Region "msg_EbayCategory_DoubleRecord"

    ''' <summary>
    ''' Message for a category that already exists. Like the delete message, only #return# is
    ''' documented for it.
    ''' </summary>
    Private _msg_EbayCategory_DoubleRecord As String

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Nachricht für 'Ebay-Kategorie - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EbayCategory_DoubleRecord As String
        Get
            Return Me._msg_EbayCategory_DoubleRecord
        End Get
        Set(value As String)
            Me._msg_EbayCategory_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "frm_EbayCategory_Interface"

    ''' <summary>
    ''' Form caption for the eBay category matching form, stored as a plain String and grouped with
    ''' the other EbayCategory texts.
    ''' </summary>
    Private _frm_EbayCategory_Interface As String

    <Category("EbayCategory")>
    <Description("Hier geben Sie die Beschreibung eines Forms für 'Ebay-Kategorie - Abgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_EbayCategory_Interface As String
        Get
            Return Me._frm_EbayCategory_Interface
        End Get
        Set(value As String)
            Me._frm_EbayCategory_Interface = value
        End Set
    End Property

#End Region

#End Region


#Region "Language - Application - Workflow_Program"

#Region "lbl_Workflow_Program_EbayConstant_Test"

    ''' <summary>
    ''' Label for the test-access setting of the eBay constants on the workflow program page. Unlike
    ''' the token and PayPal user name entries, it has no matching text field caption in this group.
    ''' </summary>
    Private _lbl_Workflow_Program_EbayConstant_Test As Text

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Ebay-Einstellung - Testzugang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EbayConstant_Test As Text
        Get
            Return Me._lbl_Workflow_Program_EbayConstant_Test
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_EbayConstant_Test = value
        End Set
    End Property

#End Region

#Region "lbl_Workflow_Program_EbayConstant_Token"

    ''' <summary>
    ''' Token label. Its text field counterpart, txt_Workflow_Program_EbayConstant_Token, appears
    ''' further down in the same Workflow_Program category.
    ''' </summary>
    Private _lbl_Workflow_Program_EbayConstant_Token As Text

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Ebay-Einstellung - Token' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EbayConstant_Token As Text
        Get
            Return Me._lbl_Workflow_Program_EbayConstant_Token
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_EbayConstant_Token = value
        End Set
    End Property

#End Region

#Region "lbl_Workflow_Program_EbayConstant_PaypalUserName"

    ''' <summary>
    ''' Label for the PayPal user name, paired with txt_Workflow_Program_EbayConstant_PaypalUserName
    ''' below.
    ''' </summary>
    Private _lbl_Workflow_Program_EbayConstant_PaypalUserName As Text

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Ebay-Einstellung - Paypal Benutzername' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EbayConstant_PaypalUserName As Text
        Get
            Return Me._lbl_Workflow_Program_EbayConstant_PaypalUserName
        End Get
        Set(value As Text)
            Me._lbl_Workflow_Program_EbayConstant_PaypalUserName = value
        End Set
    End Property

#End Region

#Region "txt_Workflow_Program_EbayConstant_Token"

    ''' <summary>
    ''' Caption of the token text field, kept separate from the token label so the label and the
    ''' field can carry different texts.
    ''' </summary>
    Private _txt_Workflow_Program_EbayConstant_Token As Text

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Ebay-Einstellung - Token' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_EbayConstant_Token As Text
        Get
            Return Me._txt_Workflow_Program_EbayConstant_Token
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_EbayConstant_Token = value
        End Set
    End Property

#End Region

#Region "txt_Workflow_Program_EbayConstant_PaypalUserName"

    ''' <summary>
    ''' Caption of the PayPal user name text field. It is the last member of the Workflow_Program
    ''' category in this part of the class.
    ''' </summary>
    Private _txt_Workflow_Program_EbayConstant_PaypalUserName As Text

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Ebay-Einstellung - Paypal Benutzername' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_EbayConstant_PaypalUserName As Text
        Get
            Return Me._txt_Workflow_Program_EbayConstant_PaypalUserName
        End Get
        Set(value As Text)
            Me._txt_Workflow_Program_EbayConstant_PaypalUserName = value
        End Set
    End Property

#End Region

#End Region


#Region "Language - Framework - History"

#Region "lbl_Log_Headline"

    ''' <summary>
    ''' Headline of the change-history view. The region is titled History, but the Category
    ''' attribute is "Log", so a PropertyGrid lists these members under Log.
    ''' </summary>
    Private _lbl_Log_Headline As Text

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Log_Headline As Text
        Get
            Return Me._lbl_Log_Headline
        End Get
        Set(value As Text)
            Me._lbl_Log_Headline = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_Tablename"

    ''' <summary>
    ''' Header text for the table name column of the history list. This and the following column
    ''' headers are plain Strings.
    ''' </summary>
    Private _lsv_clm_Log_Tablename As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Tabellenname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_Tablename As String
        Get
            Return Me._lsv_clm_Log_Tablename
        End Get
        Set(value As String)
            Me._lsv_clm_Log_Tablename = value
        End Set
    End Property

#End Region

#Region "Log_Fieldname"

    ''' <summary>
    ''' The region name omits the lsv_clm_ prefix, but regions are only editor outlining, so the
    ''' property name is what callers use.
    ''' </summary>
    Private _lsv_clm_Log_Fieldname As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Feldname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_Fieldname As String
        Get
            Return Me._lsv_clm_Log_Fieldname
        End Get
        Set(value As String)
            Me._lsv_clm_Log_Fieldname = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_Date"

    ''' <summary>
    ''' Header text for the column showing when the change happened.
    ''' </summary>
    Private _lsv_clm_Log_Date As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Zeitpunkt des Eingriffs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_Date As String
        Get
            Return Me._lsv_clm_Log_Date
        End Get
        Set(value As String)
            Me._lsv_clm_Log_Date = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_Type"

    ''' <summary>
    ''' Header text for the column showing the kind of change. The three Type_ texts below supply
    ''' the individual kinds.
    ''' </summary>
    Private _lsv_clm_Log_Type As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Art des Eingriffs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_Type As String
        Get
            Return Me._lsv_clm_Log_Type
        End Get
        Set(value As String)
            Me._lsv_clm_Log_Type = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_User"

    ''' <summary>
    ''' Header text for the column showing the employee who made the change.
    ''' </summary>
    Private _lsv_clm_Log_User As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_User As String
        Get
            Return Me._lsv_clm_Log_User
        End Get
        Set(value As String)
            Me._lsv_clm_Log_User = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_ValueOld"

    ''' <summary>
    ''' Header texts for the old and new content columns. They are stored as two independent
    ''' strings, with nothing tying their wording together.
    ''' </summary>
    Private _lsv_clm_Log_ValueOld As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Inhalt Alt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_ValueOld As String
        Get
            Return Me._lsv_clm_Log_ValueOld
        End Get
        Set(value As String)
            Me._lsv_clm_Log_ValueOld = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_ValueNew"

    Private _lsv_clm_Log_ValueNew As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Inhalt Neu' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_ValueNew As String
        Get
            Return Me._lsv_clm_Log_ValueNew
        End Get
        Set(value As String)
            Me._lsv_clm_Log_ValueNew = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_Type_Change"

    ''' <summary>
    ''' Text for the "change" kind of history entry. It is one of the three kind texts, alongside
    ''' Delete and New.
    ''' </summary>
    Private _lsv_clm_Log_Type_Change As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Art des Eingriffs - Änderung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_Type_Change As String
        Get
            Return Me._lsv_clm_Log_Type_Change
        End Get
        Set(value As String)
            Me._lsv_clm_Log_Type_Change = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_Type_Delete"

    ''' <summary>
    ''' Text for the "deletion" kind of history entry.
    ''' </summary>
    Private _lsv_clm_Log_Type_Delete As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Art des Eingriffs - Löschung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_Type_Delete As String
        Get
            Return Me._lsv_clm_Log_Type_Delete
        End Get
        Set(value As String)
            Me._lsv_clm_Log_Type_Delete = value
        End Set
    End Property

#End Region

#Region "lsv_clm_Log_Type_New"

    ''' <summary>
    ''' Text for the "new" kind of history entry. It is the last member of the Log category.
    ''' </summary>
    Private _lsv_clm_Log_Type_New As String

    <Category("Log")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Speicherinfo-History - Art des Eingriffs - Neu' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Log_Type_New As String
        Get
            Return Me._lsv_clm_Log_Type_New
        End Get
        Set(value As String)
            Me._lsv_clm_Log_Type_New = value
        End Set
    End Property

#End Region

#End Region


#Region "Language - Application - EbayArticleExprot"

#Region "btn_EbayArticleExprot_DoExport"

    ''' <summary>
    ''' Caption of the export button on the eBay article export screen. Unlike most properties in
    ''' this class, its setter filters its input.
    ''' </summary>
    Private _btn_EbayArticleExprot_DoExport As Global.JalraTor.Language.TextType

    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ebay-Artikel Export - Abgleich - Ende/Abbruch' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_EbayArticleExprot_DoExport() As Global.JalraTor.Language.TextType
        Get
            ' Until a non-Nothing value has been assigned, this returns the field's default value.
            Return Me._btn_EbayArticleExprot_DoExport
        End Get
        Set(value As Global.JalraTor.Language.TextType)
            ' Assigning Nothing is silently ignored. For example, after setting caption A and then
            ' Nothing, the getter still returns A. This keeps a designer or loader that supplies
            ' Nothing from wiping an existing caption.
            If Not IsNothing(value) Then
                Me._btn_EbayArticleExprot_DoExport = value
            End If
        End Set
    End Property

#End Region

#Region "btn_EbayArticleExprot_Cancel"

    ''' <summary>
    ''' Caption of the cancel button on the export screen. It uses the same TextType and the same
    ''' Nothing guard as the export button.
    ''' </summary>
    Private _btn_EbayArticleExprot_Cancel As Global.JalraTor.Language.TextType

    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ebay-Artikel Export - Abbrechen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_EbayArticleExprot_Cancel() As Global.JalraTor.Language.TextType
        Get
            Return Me._btn_EbayArticleExprot_Cancel
        End Get
        Set(value As Global.JalraTor.Language.TextType)
            ' Same rule as the export button: a Nothing value leaves the previous caption in
            ' place, so this property cannot be reset to Nothing through its setter.
            If Not IsNothing(value) Then
                Me._btn_EbayArticleExprot_Cancel = value
            End If
        End Set
    End Property

#End Region

#Region "lbl_EbayArticleExprot_Headline"

    ''' <summary>
    ''' Headline label of the export screen. Unlike the two button captions, its setter has no
    ''' Nothing guard.
    ''' </summary>
    Private _lbl_EbayArticleExprot_Headline As Text

    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Exprot - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_Headline As Text
        Get
            Return Me._lbl_EbayArticleExprot_Headline
        End Get
        Set(value As Text)
            Me._lbl_EbayArticleExprot_Headline = value
        End Set
    End Property

#End Region

#Region "lbl_EbayArticleExprot_Count"

    ''' <summary>
    ''' Label for the count on the export screen. It is a plain Text property whose setter accepts
    ''' any value, Nothing included.
    ''' </summary>
    Private _lbl_EbayArticleExprot_Count As Text

    <Category("EbayArticleExprot")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Artikel Export - Anzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_EbayArticleExprot_Count As Text
        Get
            Return Me._lbl_EbayArticleExprot_Count
        End Get
        Set(value As Text)
            Me._lbl_EbayArticleExprot_Count = value
        End Set
    End Property

#End Region

#End Region

End Class
