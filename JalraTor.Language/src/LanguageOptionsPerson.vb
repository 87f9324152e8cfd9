' Keeps the language-dependent captions, tooltips, list headings and message texts for an object
' area and a payment practice area, each as a settable property over its own private field.
' Getters hand back the stored value and setters store the given one, with no conversion,
' validation or change notification; txt_Object_Name and txt_Object_Info are the exceptions, since
' their setters drop Nothing. The attributes are read by a property grid and the designer
' serializer: Category groups the entries, Description supplies the help text, and Content
' visibility on the Text- and TextType-valued properties makes the serializer write out the
' members of the held object rather than the object itself. Every property is Overridable, so a
' derived class can replace either accessor, and an override that does not call MyBase never
' reaches the private field. The class declares that it implements iLanguage_KanBan, but none of
' these properties carries an Implements clause of its own.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " Object "

#Region " Buttons & Überschriften "

    ''' <summary>
    ''' Property XML for 'Objekt - Überschrift der Auflistung' 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Objekt - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Object_Headline_Register As Text
        Get
            ' No fallback is substituted on read, so whatever the field holds, Nothing included,
            ' goes straight to the caller.
            Return Me._lbl_Object_Headline_Register
        End Get
        Set(value As Text)
            ' Nothing is accepted here, unlike in the setters of txt_Object_Name and
            ' txt_Object_Info, so assigning Nothing clears this heading.
            Me._lbl_Object_Headline_Register = value
        End Set
    End Property
    ''' <summary>
    ''' Content serialization makes designer-generated code read this property and set members on
    ''' the returned object, so that code needs the field to hold an instance by the time it runs.
    ''' </summary>
    Private _lbl_Object_Headline_Register As Text

    ''' <summary>
    ''' Property XML for 'Objekt - Überschrift der Auflistung' 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Objekt - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Object_Headline_Search As Text
        Get
            ' The Description attribute of this property matches that of
            ' lbl_Object_Headline_Register word for word, so a property grid tells the two apart
            ' only by their names.
            Return Me._lbl_Object_Headline_Search
        End Get
        Set(value As Text)
            ' Stores the reference as given, so later changes made through the same object show up
            ' in this heading too.
            Me._lbl_Object_Headline_Search = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the heading for the search listing; it is reached through the property above and
    ''' through nothing else in this class.
    ''' </summary>
    Private _lbl_Object_Headline_Search As Text

    ''' <summary>
    ''' Property XML for 'Objekt - Überschrift der Auflistung zur Selektion' 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Objekt - Überschrift der Auflistung zur Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Object_Headline_Selection As Text
        Get
            ' Same plain pass-through as the other two Object headings; the third heading here is
            ' the one for the selection listing.
            Return Me._lbl_Object_Headline_Selection
        End Get
        Set(value As Text)
            ' No check against the register or search headings is made, so all three can hold the
            ' same caption if that is what is assigned.
            Me._lbl_Object_Headline_Selection = value
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the selection heading, named with the leading underscore used by the other
    ''' Text fields.
    ''' </summary>
    Private _lbl_Object_Headline_Selection As Text

#End Region

#Region " Labels & ToolTips "

    ''' <summary>
    '''  Property XML of Label for 'Objekt'
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Objekt' an.")>
    Public Overridable Property Label_Object_1Normal As String
        Get
            ' This String property has no DesignerSerializationVisibility attribute, so the
            ' default Visible applies and the serializer writes the string value itself instead of
            ' its members.
            Return Me.Label_Object_1Normal_Private
        End Get
        Set(value As String)
            ' An empty string and Nothing are both stored unchanged, so a caller cannot tell here
            ' whether a caption was left blank on purpose or never set.
            Me.Label_Object_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The backing field has no leading underscore, unlike the Text fields. Renaming one
    ''' side has to keep the getter and setter in step.
    ''' </summary>
    Private Label_Object_1Normal_Private As String

    ''' <summary>
    '''  Property XML of ToolTip for 'Objekt'
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Objekt' an.")>
    Public Overridable Property Label_Object_3ToolTipNormal As String
        Get
            ' The "3ToolTip" entries pair with the "1Normal" entries of the same area, one holding
            ' the visible caption and the other the hover text; nothing here links their values.
            Return Me.Label_Object_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Setting the tooltip leaves Label_Object_1Normal as it was, so the two have to be
            ' maintained together by whoever fills them.
            Me.Label_Object_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Follows the same _Private suffix naming as Label_Object_1Normal_Private.
    ''' </summary>
    Private Label_Object_3ToolTipNormal_Private As String

    ''' <summary>
    '''  Property XML of Label for 'Objekt-Information'
    ''' </summary>
    <System.ComponentModel.Category("ObjectInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Objekt-Information' an.")>
    Public Overridable Property Label_ObjectInfo_1Normal As String
        Get
            ' Category "ObjectInfo" puts this entry and its tooltip in their own group in a
            ' property grid, apart from the "Object" entries, although the code sits in the Object
            ' region; changing the category string moves them.
            Return Me.Label_ObjectInfo_1Normal_Private
        End Get
        Set(value As String)
            ' Plain store; assigning a value updates only the ObjectInfo caption and none of the
            ' Object captions.
            Me.Label_ObjectInfo_1Normal_Private = value
        End Set
    End Property
    Private Label_ObjectInfo_1Normal_Private As String

    ''' <summary>
    '''  Property XML of ToolTip for 'Objekt-Information'
    ''' </summary>
    <System.ComponentModel.Category("ObjectInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Objekt-Information' an.")>
    Public Overridable Property Label_ObjectInfo_3ToolTipNormal As String
        Get
            ' Returns the hover text for the ObjectInfo label, grouped under "ObjectInfo" like its
            ' caption.
            Return Me.Label_ObjectInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_ObjectInfo_3ToolTipNormal_Private = value
        End Set
    End Property
    Private Label_ObjectInfo_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Property XML of Textbox for 'Objekt - Name' 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Objekt - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Object_Name As Text
        Get
            ' Returns the last non-Nothing Text that was assigned, because the setter below never
            ' writes Nothing into the field.
            Return Me._txt_Object_Name
        End Get
        Set(value As Text)
            ' Assigning Nothing is ignored without an error: after setting t1 and then Nothing,
            ' the getter still returns t1, so this caption cannot be cleared by assignment, only
            ' replaced by another instance.
            If value IsNot Nothing Then Me._txt_Object_Name = value
        End Set
    End Property
    ''' <summary>
    ''' Never overwritten with Nothing by the setter, although nothing in the setter stops it from
    ''' being Nothing before the first non-Nothing assignment.
    ''' </summary>
    Private _txt_Object_Name As Text

    ''' <summary>
    ''' Property XML of Textbox for 'Objekt - Objekt-Information' 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Objekt - Objekt-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Object_Info As Text
        Get
            ' Pairs with txt_Object_Name: both getters return whatever instance the guarded
            ' setters last accepted.
            Return Me._txt_Object_Info
        End Get
        Set(value As Text)
            ' Same guard as txt_Object_Name: a Nothing value leaves the stored instance in place.
            ' Keep the two setters alike, since code that relies on one of them keeping its value
            ' may assume the same of the other.
            If value IsNot Nothing Then Me._txt_Object_Info = value
        End Set
    End Property
    ''' <summary>
    ''' Only changed by the guarded setter in this class, so once it holds an instance it keeps
    ''' holding one.
    ''' </summary>
    Private _txt_Object_Info As Text

#End Region

    ''' <summary>
    ''' Property XML of 'Objekt' - Hilfetext für List-View Elemente im Bereich 'Objekt' 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Objekt' an.")>
    Public Overridable Property ListView_Object_1Normal As String
        Get
            ' Help text for list-view items in the Object area, kept as a plain String with no
            ' Content serialization.
            Return Me.ListView_Object_1Normal_Private
        End Get
        Set(value As String)
            ' Stored verbatim; any line breaks or placeholders inside the string are kept as they
            ' are.
            Me.ListView_Object_1Normal_Private = value
        End Set
    End Property
    Private ListView_Object_1Normal_Private As String

    ''' <summary>
    ''' Property XML of 'Objekt' - ToolTip für List-View Elemente im Bereich 'Objekt' 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Objekt' an.")>
    Public Overridable Property ListView_Object_3ToolTipNormal As String
        Get
            ' Tooltip counterpart of ListView_Object_1Normal, under the same "Object" category.
            Return Me.ListView_Object_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ListView_Object_3ToolTipNormal_Private = value
        End Set
    End Property
    Private ListView_Object_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Property XML of ListView for Object-Headline for search function. 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Objekt' an.")>
    Public Overridable Property ListViewHeadline_Object_1Normal As String
        Get
            ' Heading for the list view of the object search option, kept apart from the
            ' lbl_Object_Headline_Search Text heading; the two are never synchronised.
            Return Me.ListViewHeadline_Object_1Normal_Private
        End Get
        Set(value As String)
            ' Changing this heading leaves lbl_Object_Headline_Search as it was, and the other way
            ' round.
            Me.ListViewHeadline_Object_1Normal_Private = value
        End Set
    End Property
    Private ListViewHeadline_Object_1Normal_Private As String

    ''' <summary>
    ''' Property XML of Object 'Objekt' - gelöscht.
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie einen Text für 'Objekt - gelöscht' an.")>
    Public Overridable Property des_Object_Killed As String
        Get
            ' A String property whose backing field uses the leading-underscore style of the Text
            ' fields rather than the _Private suffix of the other String fields.
            Return Me._des_Object_Killed
        End Get
        Set(value As String)
            ' Stored as is; the text is not checked for content or length.
            Me._des_Object_Killed = value
        End Set
    End Property
    Private _des_Object_Killed As String

    ''' <summary>
    ''' Property XML of Text for deleting objects. 
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für das Löschen von Objekten ein.")>
    Public Overridable Property [Message_ObjectDelete] As String
        Get
            ' The square brackets only escape the identifier; Message_ObjectDelete is not a
            ' reserved word, so reflection and serialization see the plain name without brackets.
            Return Me.[Message_ObjectDelete_Private]
        End Get
        Set(value As String)
            ' The bracketed field name refers to the same field as Message_ObjectDelete_Private
            ' written without brackets.
            Me.[Message_ObjectDelete_Private] = value
        End Set
    End Property
    Private [Message_ObjectDelete_Private] As String

    ''' <summary>
    ''' Property XML of Text for deleted records
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbNewLine &
                                           "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overridable Property [Message_ObjectRecordKilled]() As String
        Get
            ' The empty parentheses after the property name declare no parameters, so this is an
            ' ordinary property just like Message_ObjectDelete.
            Return Me.Message_ObjectRecordKilled_Private
        End Get
        Set(value As String)
            ' The text is stored with its placeholders untouched; for example "Gelöscht am
            ' #Zeit##return#von #Benutzer#" comes back from the getter exactly like that, because
            ' nothing in this property substitutes the markers named in its Description.
            Me.Message_ObjectRecordKilled_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the raw message template, placeholders included.
    ''' </summary>
    Private Message_ObjectRecordKilled_Private As String

    ''' <summary>
    ''' Property XML of Text for double records
    ''' </summary>
    <System.ComponentModel.Category("Object")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass das Objekt bereits im System vorhanden ist.")>
    Public Overridable Property [Message_ObjectDoubleRecord]() As String
        Get
            ' Message text for a record that already exists, returned exactly as stored.
            Return Me.Message_ObjectDoubleRecord_Private
        End Get
        Set(value As String)
            ' The text is not compared with the other Object messages, so duplicate or empty
            ' wording is accepted.
            Me.Message_ObjectDoubleRecord_Private = value
        End Set
    End Property
    Private Message_ObjectDoubleRecord_Private As String

#End Region

#Region " PaymentPractice "

#Region " Register (Buttons) "

    ''' <summary>
    ''' Property XML of register-button for 'PaymentPractice' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zahlung-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PaymentPractice As TextType
        Get
            ' This property uses TextType, while every other caption in this part uses
            ' Text. Code that handles these captions generically must allow for both
            ' types.
            Return Me._btn_PaymentPractice
        End Get
        Set(value As TextType)
            ' Stores the TextType as given, Nothing included; the Content visibility above applies
            ' to the members of this TextType object.
            Me._btn_PaymentPractice = value
        End Set
    End Property
    ''' <summary>
    ''' The only TextType-typed field in the class; every other Text-style caption field is of type
    ''' Text.
    ''' </summary>
    Private _btn_PaymentPractice As TextType

#End Region

#Region " Labels & ToolTips "

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Überschrift der Auflistung' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_Headline As Text
        Get
            ' General PaymentPractice heading, separate from the register, search and selection
            ' headings that follow, with no value shared among them.
            Return Me._lbl_PaymentPractice_Headline
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_Headline = value
        End Set
    End Property
    Private _lbl_PaymentPractice_Headline As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Überschrift der Auflistung' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_Headline_Register As Text
        Get
            ' Register heading of the payment practice area; assigning it leaves the other three
            ' headings unchanged.
            Return Me._lbl_PaymentPractice_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_Headline_Register = value
        End Set
    End Property
    Private _lbl_PaymentPractice_Headline_Register As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Überschrift der Auflistung' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_Headline_Search As Text
        Get
            ' Search-listing heading for the payment practice area; its Description matches that
            ' of the register and selection headings.
            Return Me._lbl_PaymentPractice_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_Headline_Search = value
        End Set
    End Property
    Private _lbl_PaymentPractice_Headline_Search As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Überschrift der Auflistung' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_Headline_Selection As Text
        Get
            ' Selection-listing heading; reads back exactly the instance last assigned.
            Return Me._lbl_PaymentPractice_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_Headline_Selection = value
        End Set
    End Property
    Private _lbl_PaymentPractice_Headline_Selection As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Überschrift der Auflistung' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlungseingang-Art - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_PaymentType_Headline_Selection As Text
        Get
            ' The Description of this property speaks of 'Zahlungseingang-Art', unlike the other
            ' 'Zahlung-Art' entries, while its category is still "PaymentPractice", so it appears
            ' in the same property grid group as they do.
            Return Me._lbl_PaymentPractice_PaymentType_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_PaymentType_Headline_Selection = value
        End Set
    End Property
    Private _lbl_PaymentPractice_PaymentType_Headline_Selection As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Matchcode' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_Matchcode As Text
        Get
            ' Label caption for the matchcode field; the matching textbox caption is
            ' txt_PaymentPractice_Matchcode, and the two are kept separately.
            Return Me._lbl_PaymentPractice_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_Matchcode = value
        End Set
    End Property
    Private _lbl_PaymentPractice_Matchcode As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - PaymentType' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Art der Zahlung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_PaymentType As Text
        Get
            ' Caption for the payment type label, a Text under Content serialization like its
            ' neighbours.
            Return Me._lbl_PaymentPractice_PaymentType
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_PaymentType = value
        End Set
    End Property
    Private _lbl_PaymentPractice_PaymentType As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - DataMediumExchange' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Datenträgeraustausch (D.T.A.)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_DataMediumExchange As Text
        Get
            ' Caption for the data medium exchange label; it is stored and returned without
            ' change.
            Return Me._lbl_PaymentPractice_DataMediumExchange
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_DataMediumExchange = value
        End Set
    End Property
    Private _lbl_PaymentPractice_DataMediumExchange As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashDiscountPeriod1' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto-Frist 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashDiscountPeriod1 As Text
        Get
            ' CashDiscountPeriod1, CashDiscountPeriod2 and CashDiscountPeriodComplete are three
            ' independent captions; the Complete caption is not derived from the other two.
            Return Me._lbl_PaymentPractice_CashDiscountPeriod1
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashDiscountPeriod1 = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashDiscountPeriod1 As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashDiscountPeriod2' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto-Frist 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashDiscountPeriod2 As Text
        Get
            ' Assigning this caption for period 2 leaves the period 1 and Complete captions
            ' unchanged.
            Return Me._lbl_PaymentPractice_CashDiscountPeriod2
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashDiscountPeriod2 = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashDiscountPeriod2 As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashDiscountPeriodComplete' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto-Frist Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashDiscountPeriodComplete As Text
        Get
            ' Caption of the combined discount period, set on its own rather than computed from
            ' periods 1 and 2.
            Return Me._lbl_PaymentPractice_CashDiscountPeriodComplete
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashDiscountPeriodComplete = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashDiscountPeriodComplete As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashDiscount1' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashDiscount1 As Text
        Get
            ' Label caption for discount 1; the textbox caption for the same field is
            ' txt_PaymentPractice_CashDiscount1.
            Return Me._lbl_PaymentPractice_CashDiscount1
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashDiscount1 = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashDiscount1 As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashDiscount2' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashDiscount2 As Text
        Get
            ' Label caption for discount 2, independent of discount 1 and of the total.
            Return Me._lbl_PaymentPractice_CashDiscount2
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashDiscount2 = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashDiscount2 As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashDiscountComplete' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashDiscountComplete As Text
        Get
            ' Label caption for the total discount; not derived from CashDiscount1 or
            ' CashDiscount2.
            Return Me._lbl_PaymentPractice_CashDiscountComplete
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashDiscountComplete = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashDiscountComplete As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Header' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Kopftext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_Header As Text
        Get
            ' Label caption for the header text; the text box caption lives in
            ' txt_PaymentPractice_Header.
            Return Me._lbl_PaymentPractice_Header
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_Header = value
        End Set
    End Property
    Private _lbl_PaymentPractice_Header As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - Footer' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Fusstext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_Footer As Text
        Get
            ' Label caption for the footer text, kept apart from txt_PaymentPractice_Footer.
            Return Me._lbl_PaymentPractice_Footer
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_Footer = value
        End Set
    End Property
    Private _lbl_PaymentPractice_Footer As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - ValutaDays' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Valuta in Tagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_ValutaDays As Text
        Get
            ' Caption for the valuta given in days, a separate entry from the valuta date caption
            ' below.
            Return Me._lbl_PaymentPractice_ValutaDays
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_ValutaDays = value
        End Set
    End Property
    Private _lbl_PaymentPractice_ValutaDays As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - ValutaDate' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Valuta-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_ValutaDate As Text
        Get
            ' Caption for the valuta date, with no link to lbl_PaymentPractice_ValutaDays.
            Return Me._lbl_PaymentPractice_ValutaDate
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_ValutaDate = value
        End Set
    End Property
    Private _lbl_PaymentPractice_ValutaDate As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - BookingFromDate' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Buchen ab (Datum)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_BookingFromDate As Text
        Get
            ' Caption for the booking-from date label, stored exactly as assigned.
            Return Me._lbl_PaymentPractice_BookingFromDate
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_BookingFromDate = value
        End Set
    End Property
    Private _lbl_PaymentPractice_BookingFromDate As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - PartPayment' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Anzahl der (Teil)Zahlungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_PartPayment As Text
        Get
            ' The label is named PartPayment while the matching textbox is named PartialPayment,
            ' so a search for one name will not find the other.
            Return Me._lbl_PaymentPractice_PartPayment
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_PartPayment = value
        End Set
    End Property
    Private _lbl_PaymentPractice_PartPayment As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashOnDeliveryCharge' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Nachnahmegebühr (Netto)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashOnDeliveryCharge As Text
        Get
            ' Net and gross cash-on-delivery charges have two separate captions; setting the net
            ' one leaves the gross one unchanged.
            Return Me._lbl_PaymentPractice_CashOnDeliveryCharge
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashOnDeliveryCharge = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashOnDeliveryCharge As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - CashOnDeliveryChargeGross' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Nachnahmegebühr (Brutto)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_CashOnDeliveryChargeGross As Text
        Get
            ' Caption for the gross cash-on-delivery charge; no gross value is calculated here,
            ' this is only the label text.
            Return Me._lbl_PaymentPractice_CashOnDeliveryChargeGross
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_CashOnDeliveryChargeGross = value
        End Set
    End Property
    Private _lbl_PaymentPractice_CashOnDeliveryChargeGross As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - NoneCostOfDelivery' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Lieferkosten auf 0 setzen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_NoneCostOfDelivery As Text
        Get
            ' Caption for the option that sets delivery costs to zero; only the label text is held
            ' here.
            Return Me._lbl_PaymentPractice_NoneCostOfDelivery
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_NoneCostOfDelivery = value
        End Set
    End Property
    Private _lbl_PaymentPractice_NoneCostOfDelivery As Text

    ''' <summary>
    ''' Property XML of Label for the cloumn icon in the listboox 'ShopIcon'
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Icon - Anzeige Shop' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_IconShop As Text
        Get
            ' Caption for the shop icon column of the list; like every other caption here it is
            ' only stored.
            Return Me._lbl_PaymentPractice_IconShop
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_IconShop = value
        End Set
    End Property
    Private _lbl_PaymentPractice_IconShop As Text

    ''' <summary>
    ''' Property XML of Label for 'PaymentPractice - IncomingOutgoing' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Eingangs- oder Ausgangszahlart' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PaymentPractice_IncomingOutgoing As Text
        Get
            ' Caption for the incoming or outgoing payment type choice, under the
            ' "PaymentPractice" category.
            Return Me._lbl_PaymentPractice_IncomingOutgoing
        End Get
        Set(value As Text)
            Me._lbl_PaymentPractice_IncomingOutgoing = value
        End Set
    End Property
    Private _lbl_PaymentPractice_IncomingOutgoing As Text

#End Region

#Region " Textboxes "

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - Matchcode' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_Matchcode As Text
        Get
            ' Textbox caption for the matchcode, paired with lbl_PaymentPractice_Matchcode.
            Return Me._txt_PaymentPractice_Matchcode
        End Get
        Set(value As Text)
            ' Unlike txt_Object_Name and txt_Object_Info, the PaymentPractice textbox setters
            ' store Nothing too, so assigning Nothing here clears the caption.
            Me._txt_PaymentPractice_Matchcode = value
        End Set
    End Property
    Private _txt_PaymentPractice_Matchcode As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - PartialPayment' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Teilzahlungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_PartialPayment As Text
        Get
            ' Textbox caption for partial payments; the label for the same field is
            ' lbl_PaymentPractice_PartPayment.
            Return Me._txt_PaymentPractice_PartialPayment
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_PartialPayment = value
        End Set
    End Property
    Private _txt_PaymentPractice_PartialPayment As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - CashDiscountPeriod1' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto-Frist 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashDiscountPeriod1 As Text
        Get
            ' Textbox caption for discount period 1, independent of the label caption of the same
            ' name.
            Return Me._txt_PaymentPractice_CashDiscountPeriod1
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_CashDiscountPeriod1 = value
        End Set
    End Property
    Private _txt_PaymentPractice_CashDiscountPeriod1 As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - CashDiscountPeriod2' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto-Frist 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashDiscountPeriod2 As Text
        Get
            ' Textbox caption for discount period 2, stored as given.
            Return Me._txt_PaymentPractice_CashDiscountPeriod2
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_CashDiscountPeriod2 = value
        End Set
    End Property
    Private _txt_PaymentPractice_CashDiscountPeriod2 As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - CashDiscountPeriodComplete' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto-Frist Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashDiscountPeriodComplete As Text
        Get
            ' Textbox caption for the combined discount period; it is not computed from the two
            ' period textboxes.
            Return Me._txt_PaymentPractice_CashDiscountPeriodComplete
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_CashDiscountPeriodComplete = value
        End Set
    End Property
    Private _txt_PaymentPractice_CashDiscountPeriodComplete As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - CashDiscount1' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashDiscount1 As Text
        Get
            ' Textbox caption for discount 1, with no link to the discount 2 or total textbox
            ' captions.
            Return Me._txt_PaymentPractice_CashDiscount1
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_CashDiscount1 = value
        End Set
    End Property
    Private _txt_PaymentPractice_CashDiscount1 As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - CashDiscount2' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashDiscount2 As Text
        Get
            ' Textbox caption for discount 2, stored and returned unchanged.
            Return Me._txt_PaymentPractice_CashDiscount2
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_CashDiscount2 = value
        End Set
    End Property
    Private _txt_PaymentPractice_CashDiscount2 As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - CashDiscountComplete' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto Gesamt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashDiscountComplete As Text
        Get
            ' Textbox caption for the total discount, assigned on its own like the others.
            Return Me._txt_PaymentPractice_CashDiscountComplete
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_CashDiscountComplete = value
        End Set
    End Property
    Private _txt_PaymentPractice_CashDiscountComplete As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - Header' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Kopftext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_Header As Text
        Get
            ' Textbox caption for the header text, paired with lbl_PaymentPractice_Header.
            Return Me._txt_PaymentPractice_Header
        End Get
        Set(value As Text)
            Me._txt_PaymentPractice_Header = value
        End Set
    End Property
    Private _txt_PaymentPractice_Header As Text

    ''' <summary>
    ''' Property XML of Textbox for 'PaymentPractice - Footer' 
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Fusstext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_Footer As Text
        Get
            ' Textbox caption for the footer text, paired with lbl_PaymentPractice_Footer.
            Return Me._txt_PaymentPractice_Footer
        End Get
        Set(value As Text)
            ' Stores the value as given, Nothing included, in the same way as the other
            ' PaymentPractice setters.
            Me._txt_PaymentPractice_Footer = value
        End Set
    End Property
    ''' <summary>
    ''' The last backing field of the class; like the others, it is reached only through its
    ''' property within this class.
    ''' </summary>
    Private _txt_PaymentPractice_Footer As Text

#End Region

#End Region

End Class
