' Holds the translatable captions and messages for several screens: one status label of the main
' agent list, a newsletter blacklist editor, a container editor, two interface display fields and
' a set of running-changes panels. Each one is an Overridable property on LanguageOptions. Each
' property passes straight through to a backing field of the same name with a leading underscore:
' get returns the field and set overwrites it, with no validation, default or change notification.
' The Category, Description and DesignerSerializationVisibility attributes from
' System.ComponentModel let a PropertyGrid or designer group the entries by screen and show German
' help text for whoever enters the wording. They also make the designer serialize the value's
' contents. No property reads or writes another, so they can be assigned in any order.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_List"

    ''' <summary>
    ''' The Category text matches the surrounding #Region name, but only the attribute counts at run
    ''' time. A PropertyGrid groups entries by Category and ignores regions, so moving a property to
    ''' another region without editing this string leaves it in its old group. Main_List holds this
    ''' single entry, typed String unlike most labels in the later regions.
    ''' </summary>
    <Category("Main_List")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Nicht zugeordnete Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_AgentList_Status_NoDistributor() As String
        Get
            ' Returns the last assigned string with no fallback, trimming or placeholder handling,
            ' so an unset or empty caption reaches the caller exactly as stored.
            Return _lbl_Main_AgentList_Status_NoDistributor
        End Get
        Set(value As String)
            ' The setter overwrites the field unconditionally and raises no change event, so a
            ' label that already shows the old caption keeps it until the calling code reads the
            ' property again. Because the property is Overridable, a derived language class can
            ' replace either accessor, and then this field is used only if the override calls
            ' MyBase.
            _lbl_Main_AgentList_Status_NoDistributor = value
        End Set
    End Property


#End Region

#Region "NewsletterBlackList"

    ''' <summary>
    ''' Buttons use TextType; labels, text boxes and the container list use Text; list columns and
    ''' messages use plain String. Code that copies wording between entries has to respect these
    ''' three types. The quoted caption contains an ampersand: if such a value becomes Windows Forms
    ''' control text, the letter after the &amp; becomes the access key and the &amp; itself is not
    ''' drawn.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche '&Newsl. Blacklist' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_NewsletterBlackList() As TextType
        Get
            ' Returns the stored TextType as is; the accessor supplies no default, so the result
            ' depends only on what was assigned before.
            Return _btn_NewsletterBlackList
        End Get
        Set(value As TextType)
            ' DesignerSerializationVisibility.Content tells a designer serializer to write out the
            ' members of the object held here rather than a reference to the object itself.
            _btn_NewsletterBlackList = value
        End Set
    End Property

    ''' <summary>
    ''' Headline titles the blacklist screen as a whole, while the _Register variant below titles
    ''' the listing, per its description. They are independent entries, so translating one leaves
    ''' the other untouched.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterBlackList_Headline() As Text
        Get
            Return _lbl_NewsletterBlackList_Headline
        End Get
        Set(value As Text)
            _lbl_NewsletterBlackList_Headline = value
        End Set
    End Property

    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterBlackList_Headline_Register() As Text
        Get
            Return _lbl_NewsletterBlackList_Headline_Register
        End Get
        Set(value As Text)
            _lbl_NewsletterBlackList_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' This label and txt_NewsletterBlackList_MailAddress further down name the same e-mail field
    ''' but are separate entries: one captions the label beside the input and the other belongs to
    ''' the text box itself.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - E-Mail Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterBlackList_MailAddress() As Text
        Get
            Return _lbl_NewsletterBlackList_MailAddress
        End Get
        Set(value As Text)
            _lbl_NewsletterBlackList_MailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Info follows the same triple as MailAddress: its lbl_, txt_ and lsv_clm_ entries each carry
    ''' their own wording for the one field.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NewsletterBlackList_Info() As Text
        Get
            Return _lbl_NewsletterBlackList_Info
        End Get
        Set(value As Text)
            _lbl_NewsletterBlackList_Info = value
        End Set
    End Property

    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Blacklist - E-Mail Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_NewsletterBlackList_MailAddress() As Text
        Get
            Return _txt_NewsletterBlackList_MailAddress
        End Get
        Set(value As Text)
            _txt_NewsletterBlackList_MailAddress = value
        End Set
    End Property

    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Blacklist - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_NewsletterBlackList_Info() As Text
        Get
            Return _txt_NewsletterBlackList_Info
        End Get
        Set(value As Text)
            _txt_NewsletterBlackList_Info = value
        End Set
    End Property

    ''' <summary>
    ''' List-view column headers are plain Strings, not Text objects, and the getter hands the
    ''' stored header back unchanged.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Blacklist - E-Mail Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterBlackList_MailAddress() As String
        Get
            Return _lsv_clm_NewsletterBlackList_MailAddress
        End Get
        Set(value As String)
            _lsv_clm_NewsletterBlackList_MailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' The Info column header sits beside the MailAddress column. The two headers are independent
    ''' strings, so each has to be translated on its own.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Blacklist - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_NewsletterBlackList_Info() As String
        Get
            Return _lsv_clm_NewsletterBlackList_Info
        End Get
        Set(value As String)
            _lsv_clm_NewsletterBlackList_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Message entries keep their placeholder tokens. The getter returns #return# literally, so the
    ''' code that shows the message has to turn it into a line break itself. The Description is
    ''' built with &amp; vbCrLf; this compiles because attribute arguments must be constant
    ''' expressions and vbCrLf is a constant, and the help pane shows the text on two lines.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Nachricht für 'Newsletter Blacklist - Löschen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_NewsletterBlackList_Delete() As String
        Get
            Return _msg_NewsletterBlackList_Delete
        End Get
        Set(value As String)
            _msg_NewsletterBlackList_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Killed documents three named tokens: #return#, #Zeit# and #Benutzer#. Because they are named
    ''' rather than numbered, a translation may place them in any order, for example #Benutzer#
    ''' before #Zeit#. A token left out of the text has no spot where its value could appear.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Nachricht für 'Newsletter Blacklist - Bereits Gelöscht' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_NewsletterBlackList_Killed() As String
        Get
            ' No token is filled in here, so a caller that showed this value directly would
            ' display the literal #Zeit# and #Benutzer# markers.
            Return _msg_NewsletterBlackList_Killed
        End Get
        Set(value As String)
            _msg_NewsletterBlackList_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' DoubleRecord documents only #return#, so unlike Killed it has no slot for a time or a user.
    ''' </summary>
    <Category("NewsletterBlackList")>
    <Description("Hier geben Sie die Nachricht für 'Newsletter Blacklist - Bereits Vorhanden' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_NewsletterBlackList_DoubleRecord() As String
        Get
            Return _msg_NewsletterBlackList_DoubleRecord
        End Get
        Set(value As String)
            _msg_NewsletterBlackList_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Container"

    ''' <summary>
    ''' The Container region repeats the blacklist layout of button, headlines, labels, text boxes,
    ''' columns and three messages. It adds a Name and Volume pair, a search headline and a Text
    ''' entry for the list view.
    ''' </summary>
    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Container' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Container() As TextType
        Get
            Return _btn_Container
        End Get
        Set(value As TextType)
            _btn_Container = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Container - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Container_Headline() As Text
        Get
            Return _lbl_Container_Headline
        End Get
        Set(value As Text)
            _lbl_Container_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Container has three separate headings: Headline for the screen, _Register for the listing
    ''' and _Search below. Each one is read and written independently.
    ''' </summary>
    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Container - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Container_Headline_Register() As Text
        Get
            Return _lbl_Container_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Container_Headline_Register = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Container - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Container_Headline_Search() As Text
        Get
            Return _lbl_Container_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Container_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Name, Volume and Info each appear once as lbl_ and once as txt_. Name and Volume also have
    ''' an lsv_clm_ column header, while Info has no column entry in this region.
    ''' </summary>
    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Container - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Container_Name() As Text
        Get
            Return _lbl_Container_Name
        End Get
        Set(value As Text)
            _lbl_Container_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Changing the wording for the volume field means editing three entries: lbl_Container_Volume,
    ''' txt_Container_Volume and lsv_clm_Container_Volume. None of them is derived from another.
    ''' </summary>
    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Container - Volumen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Container_Volume() As Text
        Get
            Return _lbl_Container_Volume
        End Get
        Set(value As Text)
            _lbl_Container_Volume = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Container - Informaition' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Container_Info() As Text
        Get
            Return _lbl_Container_Info
        End Get
        Set(value As Text)
            _lbl_Container_Info = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Container - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Container_Name() As Text
        Get
            Return _txt_Container_Name
        End Get
        Set(value As Text)
            _txt_Container_Name = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Container - Volumen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Container_Volume() As Text
        Get
            Return _txt_Container_Volume
        End Get
        Set(value As Text)
            _txt_Container_Volume = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Container - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Container_Info() As Text
        Get
            Return _txt_Container_Info
        End Get
        Set(value As Text)
            _txt_Container_Info = value
        End Set
    End Property

    ''' <summary>
    ''' lsv_Container is the only list-view entry typed Text; its column headers below are Strings,
    ''' so the list caption and its headers are set through different types.
    ''' </summary>
    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Container - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Container() As Text
        Get
            Return _lsv_Container
        End Get
        Set(value As Text)
            _lsv_Container = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Container - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Container_Name() As String
        Get
            Return _lsv_clm_Container_Name
        End Get
        Set(value As String)
            _lsv_clm_Container_Name = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Container - Volumen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Container_Volume() As String
        Get
            Return _lsv_clm_Container_Volume
        End Get
        Set(value As String)
            _lsv_clm_Container_Volume = value
        End Set
    End Property

    ''' <summary>
    ''' The three Container messages follow the same token contract as their blacklist counterparts:
    ''' Delete and DoubleRecord take #return#, and Killed also takes #Zeit# and #Benutzer#.
    ''' </summary>
    <Category("Container")>
    <Description("Hier geben Sie die Nachricht für 'Container - Löschen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Container_Delete() As String
        Get
            Return _msg_Container_Delete
        End Get
        Set(value As String)
            _msg_Container_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Returned raw like every other message. This class stores no deletion time or user, so the
    ''' caller has to substitute both before display.
    ''' </summary>
    <Category("Container")>
    <Description("Hier geben Sie die Nachricht für 'Container - Bereits Gelöscht' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Container_Killed() As String
        Get
            Return _msg_Container_Killed
        End Get
        Set(value As String)
            _msg_Container_Killed = value
        End Set
    End Property

    <Category("Container")>
    <Description("Hier geben Sie die Nachricht für 'Container - Bereits Vorhanden' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Container_DoubleRecord() As String
        Get
            Return _msg_Container_DoubleRecord
        End Get
        Set(value As String)
            _msg_Container_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Interface"

    ''' <summary>
    ''' The Interface region has only text-box entries, one for the distributor display and one for
    ''' the association display, with no matching labels or columns.
    ''' </summary>
    <Category("Interface")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anzeige Schnittstelle - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Interface_Distributor() As Text
        Get
            Return _txt_Interface_Distributor
        End Get
        Set(value As Text)
            _txt_Interface_Distributor = value
        End Set
    End Property

    <Category("Interface")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anzeige Schnittstelle - Verband' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Interface_Association() As Text
        Get
            Return _txt_Interface_Association
        End Get
        Set(value As Text)
            _txt_Interface_Association = value
        End Set
    End Property

#End Region

#Region "RunningChanges_Group"

    ''' <summary>
    ''' Group, Trade and Category each hold a Headline, an InfoNone, an Info and a preset caption
    ''' named after the region, all typed Text; OnlineAccess instead ends with a yes/no caption.
    ''' </summary>
    <Category("RunningChanges_Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Gruppe nach Voreinstellung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Group_Headline() As Text
        Get
            Return _lbl_RunningChanges_Group_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Group_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' InfoNone and Info are alternatives; their descriptions cover the state without a selection
    ''' and the state with one. Nothing here chooses between them, so the caller has to read the one
    ''' that matches its current state.
    ''' </summary>
    <Category("RunningChanges_Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Gruppe nach Voreinstellung - Info ohne Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Group_InfoNone() As Text
        Get
            Return _lbl_RunningChanges_Group_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Group_InfoNone = value
        End Set
    End Property

    <Category("RunningChanges_Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Gruppe nach Voreinstellung - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Group_Info() As Text
        Get
            Return _lbl_RunningChanges_Group_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Group_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The preset caption repeats the region word (Group_Group here, Trade_Trade and
    ''' Category_Category below), which keeps it distinct from the Headline and Info entries of the
    ''' same region.
    ''' </summary>
    <Category("RunningChanges_Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Gruppe nach Voreinstellung - Gruppe Voreinstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Group_Group() As Text
        Get
            Return _lbl_RunningChanges_Group_Group
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Group_Group = value
        End Set
    End Property

#End Region

#Region "RunningChanges_OnlineAccess"

    ''' <summary>
    ''' OnlineAccess differs from the other RunningChanges regions in its last entry:
    ''' lbl_RunningChanges_OnlineAccess has no suffix and captions a yes/no choice rather than a
    ''' preset value.
    ''' </summary>
    <Category("RunningChanges_OnlineAccess")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Online-Zugang freischalten und Mailadresse setzen sofern nicht im Zugang vorhanden - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_OnlineAccess_Headline() As Text
        Get
            Return _lbl_RunningChanges_OnlineAccess_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_OnlineAccess_Headline = value
        End Set
    End Property

    <Category("RunningChanges_OnlineAccess")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Online-Zugang freischalten und Mailadresse setzen sofern nicht im Zugang vorhanden  - Info ohne Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_OnlineAccess_InfoNone() As Text
        Get
            Return _lbl_RunningChanges_OnlineAccess_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_OnlineAccess_InfoNone = value
        End Set
    End Property

    <Category("RunningChanges_OnlineAccess")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Online-Zugang freischalten und Mailadresse setzen sofern nicht im Zugang vorhanden  - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_OnlineAccess_Info() As Text
        Get
            Return _lbl_RunningChanges_OnlineAccess_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_OnlineAccess_Info = value
        End Set
    End Property

    <Category("RunningChanges_OnlineAccess")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Online-Zugang freischalten - Zugang Ja/nein' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_OnlineAccess() As Text
        Get
            Return _lbl_RunningChanges_OnlineAccess
        End Get
        Set(value As Text)
            _lbl_RunningChanges_OnlineAccess = value
        End Set
    End Property

#End Region

#Region "RunningChanges_Trade"

    ''' <summary>
    ''' Trade mirrors Group entry for entry, but the regions share no code, so adding a caption to
    ''' one region does not add it to the others.
    ''' </summary>
    <Category("RunningChanges_Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Branche nach Voreinstellung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Trade_Headline() As Text
        Get
            Return _lbl_RunningChanges_Trade_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Trade_Headline = value
        End Set
    End Property

    <Category("RunningChanges_Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Branche nach Voreinstellung - Info ohne Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Trade_InfoNone() As Text
        Get
            Return _lbl_RunningChanges_Trade_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Trade_InfoNone = value
        End Set
    End Property

    <Category("RunningChanges_Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Branche nach Voreinstellung - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Trade_Info() As Text
        Get
            Return _lbl_RunningChanges_Trade_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Trade_Info = value
        End Set
    End Property

    <Category("RunningChanges_Trade")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Branche nach Voreinstellung - Branche Voreinstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Trade_Trade() As Text
        Get
            Return _lbl_RunningChanges_Trade_Trade
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Trade_Trade = value
        End Set
    End Property

#End Region

#Region "RunningChanges_Category"

    ''' <summary>
    ''' Category mirrors Group and Trade; all four of its setters accept any Text, including
    ''' Nothing, without checks.
    ''' </summary>
    <Category("RunningChanges_Category")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie nach Voreinstellung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Category_Headline() As Text
        Get
            Return _lbl_RunningChanges_Category_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Category_Headline = value
        End Set
    End Property

    <Category("RunningChanges_Category")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie nach Voreinstellung - Info ohne Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Category_InfoNone() As Text
        Get
            Return _lbl_RunningChanges_Category_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Category_InfoNone = value
        End Set
    End Property

    <Category("RunningChanges_Category")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie nach Voreinstellung - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Category_Info() As Text
        Get
            Return _lbl_RunningChanges_Category_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Category_Info = value
        End Set
    End Property

    <Category("RunningChanges_Category")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Kategorie nach Voreinstellung - Kategorie Voreinstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Category_Category() As Text
        Get
            Return _lbl_RunningChanges_Category_Category
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Category_Category = value
        End Set
    End Property

#End Region

#Region "RunningChanges_Tour"

    ''' <summary>
    ''' Tour defines only a Headline entry; unlike the preceding RunningChanges regions, it has no
    ''' InfoNone, Info or preset caption here.
    ''' </summary>
    <Category("RunningChanges_Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Tour nach Voreinstellung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Tour_Headline() As Text
        Get
            ' Like every getter in this class, it returns the field directly with no side effects,
            ' so reading it repeatedly is harmless.
            Return _lbl_RunningChanges_Tour_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_Tour_Headline = value
        End Set
    End Property

#End Region

End Class
