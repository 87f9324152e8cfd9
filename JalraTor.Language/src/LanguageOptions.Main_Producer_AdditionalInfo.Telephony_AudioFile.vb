' Holds the display captions, tooltips and message texts for the telephony audio-file screens and
' the producer additional-info screen, each as a property of LanguageOptions. The screens covered
' include the announcement play and stop buttons, the audio-file list view, the announcement-type
' radio buttons and the play-time labels. Every property is a plain getter and setter over its own
' backing field, with no state shared between properties and no required call order. The Category
' and Description attributes control how each entry is grouped and explained in a property grid.
' DesignerSerializationVisibility.Content on the Text and TextType properties makes the designer
' serializer persist the inner members of the object instead of the object reference. Only the two
' button captions reject Nothing; every other setter stores whatever it is given, Nothing
' included.
Imports JalraTor.LanguageSupport.AllLanguage

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' The Category string places this entry under "Telephony_AudioFile" in a property grid, and
    ''' the grid shows the Description text below it; both are metadata only and change nothing at
    ''' run time.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'C.T.I. - Ansage abspielen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Cti_SoundfilePlay() As TextType
        Get
            ' Returns the stored TextType reference itself, so a caller that changes its members
            ' also changes the caption held here.
            Return _btn_Cti_SoundfilePlay
        End Get

        Set(value As TextType)
            ' Because of this guard, assigning Nothing is silently ignored: if the field held
            ' caption A, setting Nothing leaves A in place. This caption can therefore be replaced
            ' but never cleared through the property.
            If value IsNot Nothing Then
                _btn_Cti_SoundfilePlay = value
            End If

        End Set

    End Property

    ''' <summary>
    ''' Counterpart of btn_Cti_SoundfilePlay for the stop button. It uses the same TextType, the
    ''' same Content serialization and the same rule of ignoring Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'C.T.I. - Ansage stoppen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Cti_SoundfileStop() As TextType
        Get
            Return _btn_Cti_SoundfileStop
        End Get

        Set(value As TextType)
            ' As with the play caption, a Nothing value leaves the earlier stop caption untouched.
            ' Any non-Nothing TextType replaces it outright; its members are not merged into the
            ' old value.
            If value IsNot Nothing Then
                _btn_Cti_SoundfileStop = value
            End If

        End Set

    End Property

    ''' <summary>
    ''' Unlike the two button captions, this uses the Text type and has no null guard, so the
    ''' headline can be set to Nothing and later reads then return Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Audio-Datei - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_AudioFile_Headline() As Text
        Get
            Return _lbl_Telephony_AudioFile_Headline

        End Get

        Set(value As Text)
            ' Plain overwrite with no validation: whatever is passed, Nothing included, becomes
            ' the stored value.
            _lbl_Telephony_AudioFile_Headline = value

        End Set

    End Property

    ''' <summary>
    ''' Shares its category and Description string with lbl_Telephony_AudioFile_Headline, so a
    ''' property grid tells the two apart only by property name. It has its own field, so changing
    ''' one does not change the other.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Audio-Datei - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_AudioFile_Register_Headline() As Text
        Get
            Return _lbl_Telephony_AudioFile_Register_Headline

        End Get

        Set(value As Text)
            _lbl_Telephony_AudioFile_Register_Headline = value

        End Set

    End Property

    ''' <summary>
    ''' Third headline label in this group with the same Description. It keeps its own field,
    ''' separate from the main and register headlines.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Audio-Datei - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_AudioFile_Search_Headline() As Text
        Get
            Return _lbl_Telephony_AudioFile_Search_Headline

        End Get

        Set(value As Text)
            _lbl_Telephony_AudioFile_Search_Headline = value

        End Set

    End Property

    ''' <summary>
    ''' Label caption that pairs by name with txt_Telephony_AudioFile_Matchcode and with the column
    ''' caption lsv_clm_Telephony_AudioFile_Matchcode. The three values are stored independently, so
    ''' a change to one is not mirrored in the others.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Audio-Datei - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_AudioFile_Matchcode() As Text
        Get
            Return _lbl_Telephony_AudioFile_Matchcode

        End Get

        Set(value As Text)
            _lbl_Telephony_AudioFile_Matchcode = value

        End Set

    End Property

    ''' <summary>
    ''' Label caption for the audio-file type. Its list-view column counterpart,
    ''' lsv_clm_Telephony_AudioFile_Type, is a String rather than a Text, so the two are typed and
    ''' serialized differently.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Telefonie - Audio-Datei - Art der Audio-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_AudioFile_Type() As Text
        Get
            Return _lbl_Telephony_AudioFile_Type

        End Get

        Set(value As Text)
            _lbl_Telephony_AudioFile_Type = value

        End Set

    End Property

    ''' <summary>
    ''' Text-field caption, held apart from the matchcode label caption so that label and field can
    ''' carry different wording.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Telefonie - Audio-Datei - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Telephony_AudioFile_Matchcode() As Text
        Get
            Return _txt_Telephony_AudioFile_Matchcode

        End Get

        Set(value As Text)
            _txt_Telephony_AudioFile_Matchcode = value

        End Set

    End Property

    ''' <summary>
    ''' The Category here is "Telephony_Audio", not "Telephony_AudioFile". This property and the
    ''' following five radio-button captions therefore appear as a separate group in a property
    ''' grid.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_Audio")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - Audio-Datei - Ansage-Art - Ansage für Begrüßung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Constant_Telephony_AudioType_Greeting() As Text
        Get
            Return _rad_Constant_Telephony_AudioType_Greeting

        End Get

        Set(value As Text)
            ' Stores only the caption; nothing here ties a radio button's selection to an
            ' announcement type.
            _rad_Constant_Telephony_AudioType_Greeting = value

        End Set

    End Property

    ''' <summary>
    ''' Caption for the announcement type that the Description describes as an answering machine
    ''' with recording. Its sibling rad_Constant_Telephony_AudioType_MailboxWithoutRecording holds
    ''' the opposite case in its own field.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_Audio")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - Audio-Datei - Ansage-Art - Ansage mit Anrufbeantworter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Constant_Telephony_AudioType_MailboxWithRecording() As Text
        Get
            Return _rad_Constant_Telephony_AudioType_MailboxWithRecording

        End Get

        Set(value As Text)
            _rad_Constant_Telephony_AudioType_MailboxWithRecording = value

        End Set

    End Property

    ''' <summary>
    ''' Has its own backing field, so it can be translated independently of the with-recording
    ''' caption even when the two texts differ by a single word.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_Audio")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - Audio-Datei - Ansage-Art - Ansage ohne Anrufbeantworter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Constant_Telephony_AudioType_MailboxWithoutRecording() As Text
        Get
            Return _rad_Constant_Telephony_AudioType_MailboxWithoutRecording

        End Get

        Set(value As Text)
            _rad_Constant_Telephony_AudioType_MailboxWithoutRecording = value

        End Set

    End Property

    ''' <summary>
    ''' Caption for the music-on-hold type. Like its siblings it is Overridable, so a derived class
    ''' can return a fixed text from its getter instead of the stored field.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_Audio")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - Audio-Datei - Ansage-Art - Wartemusik' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Constant_Telephony_AudioType_MusicOnHold() As Text
        Get
            Return _rad_Constant_Telephony_AudioType_MusicOnHold

        End Get

        Set(value As Text)
            _rad_Constant_Telephony_AudioType_MusicOnHold = value

        End Set

    End Property

    ''' <summary>
    ''' Caption for the advertisement announcement type. Keep the property name exactly as spelled,
    ''' because callers and designer-serialized data refer to properties by name.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_Audio")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - Audio-Datei - Ansage-Art - Werbeeinblendung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Constant_Telephony_AudioType_Advertisment() As Text
        Get
            Return _rad_Constant_Telephony_AudioType_Advertisment

        End Get

        Set(value As Text)
            _rad_Constant_Telephony_AudioType_Advertisment = value

        End Set

    End Property

    ''' <summary>
    ''' Last of the six "Telephony_Audio" radio-button captions, for the error-information type; it
    ''' follows the same unguarded Text setter pattern.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_Audio")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - Audio-Datei - Ansage-Art - Fehlerinformation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Constant_Telephony_AudioType_ErrorInfo() As Text
        Get
            Return _rad_Constant_Telephony_AudioType_ErrorInfo

        End Get

        Set(value As Text)
            _rad_Constant_Telephony_AudioType_ErrorInfo = value

        End Set

    End Property

    ''' <summary>
    ''' Caption for the audio-file list view as a whole, held as Text. The column captions and the
    ''' list-item help and tooltip texts below are plain Strings.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Telefonie - Audio-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Telephony_AudioFile() As Text
        Get
            Return _lsv_Telephony_AudioFile

        End Get

        Set(value As Text)
            _lsv_Telephony_AudioFile = value

        End Set

    End Property

    ''' <summary>
    ''' Plain String without a DesignerSerializationVisibility attribute, so the designer serializes
    ''' it by value under the default setting. Its backing field uses a _Private suffix rather than
    ''' a leading underscore.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'C.T.I. Ansage' an.")>
    Public Overridable Property ListView_CtiSoundfile_1Normal() As String
        Get
            ' Returns the help text exactly as stored; an empty value or Nothing is passed on to
            ' the caller unchanged.
            Return ListView_CtiSoundfile_1Normal_Private

        End Get

        Set(value As String)
            ListView_CtiSoundfile_1Normal_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Tooltip counterpart of ListView_CtiSoundfile_1Normal. The 1Normal and 3ToolTipNormal
    ''' suffixes pair a caption with its tooltip, and the same pairing recurs in the playback
    ''' headline and play-time labels further down.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'C.T.I. Ansage' an.")>
    Public Overridable Property ListView_CtiSoundfile_3ToolTipNormal() As String
        Get
            Return ListView_CtiSoundfile_3ToolTipNormal_Private

        End Get

        Set(value As String)
            ListView_CtiSoundfile_3ToolTipNormal_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Column caption stored as a String, whereas the matching label and text-field captions are
    ''' Text objects.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Telefonie - Audio-Datei - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Telephony_AudioFile_Matchcode() As String
        Get
            Return _lsv_clm_Telephony_AudioFile_Matchcode

        End Get

        Set(value As String)
            _lsv_clm_Telephony_AudioFile_Matchcode = value

        End Set

    End Property

    ''' <summary>
    ''' Column caption for the audio-file type column; no trimming or length check is applied, so
    ''' the string is stored exactly as given.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Telefonie - Audio-Datei - Art der Audio-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Telephony_AudioFile_Type() As String
        Get
            Return _lsv_clm_Telephony_AudioFile_Type

        End Get

        Set(value As String)
            _lsv_clm_Telephony_AudioFile_Type = value

        End Set

    End Property

    ''' <summary>
    ''' Message text for confirming the deletion of one or more audio files. This class only stores
    ''' the text and does not show a message box itself.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen von Audio-Datei(en) ein.")>
    Public Overridable Property Message_CtiSoundfileDelete() As String
        Get
            Return Message_CtiSoundfileDelete_Private

        End Get

        Set(value As String)
            Message_CtiSoundfileDelete_Private = value

        End Set

    End Property

    ''' <summary>
    ''' The Description lists the placeholders #return#, #Zeit# and #Benutzer#, and its two constant
    ''' parts are joined with vbCrLf. The getter returns the raw template, so code that shows the
    ''' message must do the replacing. For example, a stored "Gelöscht am #Zeit#" comes back
    ''' unchanged with the marker still in it.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbCrLf &
                           "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overridable Property Message_CtiSoundfileRecordKilled() As String
        Get
            Return Message_CtiSoundfileRecordKilled_Private

        End Get

        Set(value As String)
            Message_CtiSoundfileRecordKilled_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Text for the case where the announcement already exists; this property performs no duplicate
    ''' check.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass die Ansage bereits im System vorhanden ist.")>
    Public Overridable Property Message_CtiSoundfileDoubleRecord() As String
        Get
            Return Message_CtiSoundfileDoubleRecord_Private

        End Get

        Set(value As String)
            Message_CtiSoundfileDoubleRecord_Private = value

        End Set

    End Property

    ''' <summary>
    ''' The WAV 16-bit, 8 kHz, mono format appears only in the Description for whoever enters the
    ''' text. Nothing in this class inspects an audio file; it just stores the message.
    ''' </summary>
    <System.ComponentModel.Category("Telephony_AudioFile")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht ein, dass die ausgewählte Ansage nicht dem unterstützen Format (WAV-Dateien - 16 bit - 8 kHz - Mono) unterliegt.")>
    Public Overridable Property Message_CtiSoundfileWrongFormat() As String
        Get
            Return Message_CtiSoundfileWrongFormat_Private

        End Get

        Set(value As String)
            Message_CtiSoundfileWrongFormat_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Sits in the "Messages" category rather than "Telephony_AudioFile", so a property grid lists
    ''' it apart from the other audio-file messages. Per its Description, #return# in the text marks
    ''' a line break, which the getter leaves unreplaced.
    ''' </summary>
    <System.ComponentModel.Category("Messages")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für einen 'Eingabezwang' innerhalb der Sound-Datei. (#return# für Umbruch")>
    Public Overridable Property MessageBoxSoundIsEmptyNotAllowedError() As String
        Get
            Return MessageBoxSoundIsEmptyNotAllowedError_Private

        End Get

        Set(value As String)
            MessageBoxSoundIsEmptyNotAllowedError_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Headline caption for announcement playback, in category "CtiSoundfilePlay", a group distinct
    ''' from both "Telephony_AudioFile" and "CtiSoundfile".
    ''' </summary>
    <System.ComponentModel.Category("CtiSoundfilePlay")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'C.T.I.-Ansage abhören' an.")>
    Public Overridable Property LabelHeadline_CtiSoundfilePlay_1Normal() As String
        Get
            Return LabelHeadline_CtiSoundfilePlay_1Normal_Private

        End Get

        Set(value As String)
            LabelHeadline_CtiSoundfilePlay_1Normal_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Tooltip paired with LabelHeadline_CtiSoundfilePlay_1Normal. The two fields are independent,
    ''' so an empty tooltip does not affect the headline.
    ''' </summary>
    <System.ComponentModel.Category("CtiSoundfilePlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'C.T.I.-Ansage abhören' an.")>
    Public Overridable Property LabelHeadline_CtiSoundfilePlay_3ToolTipNormal() As String
        Get
            Return LabelHeadline_CtiSoundfilePlay_3ToolTipNormal_Private

        End Get

        Set(value As String)
            LabelHeadline_CtiSoundfilePlay_3ToolTipNormal_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Caption for the play-duration label, filed under "CtiSoundfile", while the playback headline
    ''' above uses "CtiSoundfilePlay".
    ''' </summary>
    <System.ComponentModel.Category("CtiSoundfile")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'C.T.I. Ansage-abhören - Spieldauer' an.")>
    Public Overridable Property Label_CtiSoundfilePlayTime_1Normal() As String
        Get
            Return Label_CtiSoundfilePlayTime_1Normal_Private

        End Get

        Set(value As String)
            Label_CtiSoundfilePlayTime_1Normal_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Tooltip for the play-duration label; the property carries only text, and the duration itself
    ''' is not computed here.
    ''' </summary>
    <System.ComponentModel.Category("CtiSoundfile")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'C.T.I. Ansage-Ansage-abhören - Spieldauer' an.")>
    Public Overridable Property Label_CtiSoundfilePlayTime_3ToolTipNormal() As String
        Get
            Return Label_CtiSoundfilePlayTime_3ToolTipNormal_Private

        End Get

        Set(value As String)
            Label_CtiSoundfilePlayTime_3ToolTipNormal_Private = value

        End Set

    End Property

    ''' <summary>
    ''' Starts the producer additional-info captions. Every one from here to the end is in category
    ''' "Main_Producer_AdditionalInfo", is typed Text with Content serialization, and has an
    ''' unguarded setter.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_Headline() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_Headline

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_Headline = value

        End Set

    End Property

    ''' <summary>
    ''' Label caption for the producer type. The text-field caption for the same item is stored
    ''' separately in txt_Main_Producer_AdditionalInfo_MainType.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Hersteller-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_MainType() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_MainType

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_MainType = value

        End Set

    End Property

    ''' <summary>
    ''' Label caption for the personnel number. The Description of its text-field counterpart adds
    ''' that the number is used to sign in at the till.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Personal-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_Number() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_Number

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_Number = value

        End Set

    End Property

    ''' <summary>
    ''' Holds only the caption of the password label; no password value is stored by these
    ''' properties.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_Password() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_Password

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_Password = value

        End Set

    End Property

    ''' <summary>
    ''' The label uses the suffix Pin, while the matching text-field property is spelled
    ''' txt_Main_Producer_AdditionalInfo_PIN. Anything that looks these up by name must use each
    ''' spelling as it stands.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - PIN' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_Pin() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_Pin

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_Pin = value

        End Set

    End Property

    ''' <summary>
    ''' Entry-date label caption; no date formatting happens here, and the caption is whatever text
    ''' was assigned.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Eintritt-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_DateEntry() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_DateEntry

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_DateEntry = value

        End Set

    End Property

    ''' <summary>
    ''' Exit-date label caption, stored in its own field beside the entry-date caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Austritt-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_DateExit() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_DateExit

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_DateExit = value

        End Set

    End Property

    ''' <summary>
    ''' First of three "other information" label captions that share one Description; they are told
    ''' apart only by the trailing digit in the property name.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Sonstige Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_OtherInfo1() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_OtherInfo1

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_OtherInfo1 = value

        End Set

    End Property

    ''' <summary>
    ''' Second "other information" label, with its own backing field, so it can carry a different
    ''' text from OtherInfo1.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Sonstige Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_OtherInfo2() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_OtherInfo2

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_OtherInfo2 = value

        End Set

    End Property

    ''' <summary>
    ''' Third "other information" label, likewise independent of the first two.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Sonstige Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_OtherInfo3() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_OtherInfo3

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_OtherInfo3 = value

        End Set

    End Property

    ''' <summary>
    ''' Label caption that, like the other labels here, can be cleared by assigning Nothing, since
    ''' the setter has no guard.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hersteller-Zusatzinformation - Software-Benutzer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Producer_AdditionalInfo_SoftwareProducer() As Text
        Get
            Return _lbl_Main_Producer_AdditionalInfo_SoftwareProducer

        End Get

        Set(value As Text)
            _lbl_Main_Producer_AdditionalInfo_SoftwareProducer = value

        End Set

    End Property


    ''' <summary>
    ''' Text-field caption for the producer type, kept separate from
    ''' lbl_Main_Producer_AdditionalInfo_MainType so that label and field can show different texts.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Hersteller-Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_MainType() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_MainType

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_MainType = value

        End Set

    End Property

    ''' <summary>
    ''' Text-field caption for the personnel number, which the Description says is used to sign in
    ''' at the till; only the caption is stored, not the number.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Personal-Nummer (Anmeldung an Kasse)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_Number() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_Number

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_Number = value

        End Set

    End Property

    ''' <summary>
    ''' Caption for the password text field; as with the label, only display text is held here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Passwort (Anmeldung an Kasse)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_Password() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_Password

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_Password = value

        End Set

    End Property

    ''' <summary>
    ''' Caption for the PIN text field; note the upper-case PIN in this name versus Pin in the label
    ''' property.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - PIN (Anmeldung an Kasse)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_PIN() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_PIN

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_PIN = value

        End Set

    End Property

    ''' <summary>
    ''' Entry-date text-field caption, independent of the entry-date label caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Eintritt-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_DateEntry() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_DateEntry

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_DateEntry = value

        End Set

    End Property

    ''' <summary>
    ''' Exit-date text-field caption, held in its own field like every other property here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Austritts-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_DateExit() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_DateExit

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_DateExit = value

        End Set

    End Property

    ''' <summary>
    ''' First of the "other information" text-field captions. It shares its Description with
    ''' OtherInfo2, so only the property name distinguishes them.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Sonstige Informationen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_OtherInfo1() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_OtherInfo1

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_OtherInfo1 = value

        End Set

    End Property

    ''' <summary>
    ''' Second "other information" text-field caption; setting it simply replaces the field's value,
    ''' with no check and no side effect.
    ''' </summary>
    <System.ComponentModel.Category("Main_Producer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hersteller-Zusatzinformation - Sonstige Informationen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Producer_AdditionalInfo_OtherInfo2() As Text
        Get
            Return _txt_Main_Producer_AdditionalInfo_OtherInfo2

        End Get

        Set(value As Text)
            _txt_Main_Producer_AdditionalInfo_OtherInfo2 = value

        End Set

    End Property

End Class
