' Translates enumeration values for telephony audio files, call routing actions, communication
' groups, statistic maps, validation states and document sources into display captions taken from
' MeLanguage. Each method is a standalone Select Case over one enum. The methods share no state
' except the MeLanguage member they read, and no call order is required. The telephony and
' communication mappings return plain strings and fall back to "-" or an empty string. The
' statistic and validation mappings return Text objects and fall back to a blank Text("", "");
' every one of them except the display-type mapping also pauses an attached debugger on that
' fallback. getDocumentSourceFromEnum is the only method that copes with MeLanguage being Nothing.
Imports JalraTor.Language

Imports JalraTor.Shared.SharedStructure
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class clsCsSharedFunctionLanguage

  ''' <summary>
  ''' Returns the caption for an audio file type as a string by reading the Text property of the
  ''' matching rad_ language item. Callers get a displayable value for every input, because unmapped
  ''' values turn into "-".
  ''' </summary>
  Public Function getTelephonyAudioFileTypeStringFromEnum(tmpEnum As enumTelephony_AudioFile_Type) As String
    ' Six members are mapped here. A value outside the six, such as CType(99,
    ' enumTelephony_AudioFile_Type), falls to Case Else, because a VB enum variable can hold any
    ' integer of its underlying type.
    Select Case tmpEnum
      Case enumTelephony_AudioFile_Type.Greeting
        Return MeLanguage.rad_Constant_Telephony_AudioType_Greeting.Text

      Case enumTelephony_AudioFile_Type.MailboxWithRecording
        Return MeLanguage.rad_Constant_Telephony_AudioType_MailboxWithRecording.Text

      Case enumTelephony_AudioFile_Type.MailboxWithoutRecording
        Return MeLanguage.rad_Constant_Telephony_AudioType_MailboxWithoutRecording.Text

      Case enumTelephony_AudioFile_Type.MusicOnHold
        Return MeLanguage.rad_Constant_Telephony_AudioType_MusicOnHold.Text

      Case enumTelephony_AudioFile_Type.Advertisment
        Return MeLanguage.rad_Constant_Telephony_AudioType_Advertisment.Text

      Case enumTelephony_AudioFile_Type.ErrorInfo
        Return MeLanguage.rad_Constant_Telephony_AudioType_ErrorInfo.Text

      ' Returns a dash rather than an empty string, so an unknown type still shows something
      ' visible in a list or grid cell. There is no debugger break here, unlike the statistic
      ' mappings further down.
      Case Else
        Return "-"
    End Select
  End Function

  ''' <summary>
  ''' Maps an ACD action to the caption of the matching redirection option, returned as a string
  ''' through the item's Text property. The enum is fully qualified through CSStructure in each
  ''' Case, although the parameter type is written without the prefix; both refer to the same type
  ''' through the Imports.
  ''' </summary>
  Public Function getCtiHolidayActionStringFromEnum(tmpEnum As enumACDAction) As String
    Select Case tmpEnum
      Case CSStructure.enumACDAction.Disconnect
        Return MeLanguage.rad_Telephony_Redirection_Disconnect.Text
      Case CSStructure.enumACDAction.MailboxWithoutRecording
        Return MeLanguage.rad_Telephony_Redirection_MailboxWithoutRecording.Text
      Case CSStructure.enumACDAction.MailboxWithRecording
        Return MeLanguage.rad_Telephony_Redirection_MailboxWithRecording.Text
      Case CSStructure.enumACDAction.NoReaction
        Return MeLanguage.rad_Telephony_Redirection_NoReaction.Text
      Case CSStructure.enumACDAction.WaitingQueue
        Return MeLanguage.rad_Telephony_Redirection_WaitingQueue.Text
      ' An action without a case, for example one added to enumACDAction later, shows as "-" until
      ' a case and a language entry are added here.
      Case Else
        Return "-"
    End Select
  End Function

  ''' <summary>
  ''' The def_ entries are returned directly rather than through a Text property, so they are used
  ''' as strings here. The Mobile group maps to the entry named Handy, and EMail maps to the entry
  ''' named Mail. The Select has no Case Else, so unmapped groups drop through to the final Return.
  ''' </summary>
  Public Function getCommunicationGroupFromEnum(enumCommunicationGroup As enumCommunicationGroup) As String
    Select Case enumCommunicationGroup
      Case CSStructure.enumCommunicationGroup.Phone
        Return MeLanguage.def_CommunicationGroup_Phone
      Case CSStructure.enumCommunicationGroup.Fax
        Return MeLanguage.def_CommunicationGroup_Fax
      Case CSStructure.enumCommunicationGroup.EMail
        Return MeLanguage.def_CommunicationGroup_Mail
      Case CSStructure.enumCommunicationGroup.Internet
        Return MeLanguage.def_CommunicationGroup_Internet
      Case CSStructure.enumCommunicationGroup.Mobile
        Return MeLanguage.def_CommunicationGroup_Handy
      Case CSStructure.enumCommunicationGroup.Letter
        Return MeLanguage.def_CommunicationGroup_Letter
    End Select
    ' Only groups not listed above reach this line. The result is an empty string, unlike the "-"
    ' placeholder used by the telephony mappings.
    Return ""
  End Function

  ''' <summary>
  ''' Gives the caption Text for a statistic entry type. For example,
  ''' Statistic.enumEntryType.Document returns
  ''' MeLanguage.enum_Global_StatisticMap_EntryType_Document, and None returns its own caption
  ''' rather than the blank fallback.
  ''' </summary>
  Public Function getStatisticEntryType(enumEntryType As Statistic.enumEntryType) As Text
    ' Every branch, Case Else included, assigns _Return, so this Nothing start value is always
    ' replaced before the single Return at the end.
    Dim _Return As Text = Nothing

    Select Case enumEntryType
      Case Statistic.enumEntryType.Agreement
        _Return = MeLanguage.enum_Global_StatisticMap_EntryType_Agreement
      Case Statistic.enumEntryType.Document
        _Return = MeLanguage.enum_Global_StatisticMap_EntryType_Document
      Case Statistic.enumEntryType.[None]
        _Return = MeLanguage.enum_Global_StatisticMap_EntryType_None
      ' An unmapped entry type yields a new Text with two empty strings, so the caller gets an
      ' object it can still read instead of Nothing.
      Case Else
        _Return = New Text("", "")
        ' Debugger.Break only runs while a debugger is attached, so a missing case stops a
        ' developer session but passes silently in a normal run, where the blank Text is returned.
        If Debugger.IsAttached Then
          Debugger.Break()
        End If
    End Select


    Return _Return
  End Function

  ''' <summary>
  ''' Maps each of the seven named value types plus None to its StatisticMap caption Text, following
  ''' the same pattern as getStatisticEntryType. A new value type needs both a Case here and a
  ''' language entry.
  ''' </summary>
  Public Function getStatisticValueType(enumValueType As Statistic.enumValueType) As Text
    Dim _Return As Text = Nothing

    Select Case enumValueType
      Case Statistic.enumValueType.Count
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_Count
      Case Statistic.enumValueType.Lot
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_Lot
      Case Statistic.enumValueType.Net
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_Net
      Case Statistic.enumValueType.Sum
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_Sum
      Case Statistic.enumValueType.GrossProfit
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_GrossProfit
      Case Statistic.enumValueType.AgencyProvision
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_AgencyProvision
      Case Statistic.enumValueType.AgentProvision
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_AgentProvision
      Case Statistic.enumValueType.[None]
        _Return = MeLanguage.enum_Global_StatisticMap_ValueType_None
      ' Same fallback as for entry types: a blank Text is returned, and a break happens only under
      ' an attached debugger.
      Case Else
        _Return = New Text("", "")
        If Debugger.IsAttached Then
          Debugger.Break()
        End If
    End Select

    Return _Return
  End Function

  ''' <summary>
  ''' This overload of getStatusText takes the article-state enum. VB chooses between it and the
  ''' agreement-state overload below by the argument's enum type, so both enums can share one method
  ''' name.
  ''' </summary>
  Public Function getStatusText(value As Validate.Dorlaza.enumValidateDorlazaWeekArticleState) As Text
    Dim _Return As Text = Nothing

    Select Case value
      Case Validate.Dorlaza.enumValidateDorlazaWeekArticleState.NoSalesInfo
        _Return = MeLanguage.enum_Global_Validate_DORLAZA_ArticleState_NoSalesInfo
      Case Validate.Dorlaza.enumValidateDorlazaWeekArticleState.ArticleName2MissingStartingChar
        _Return = MeLanguage.enum_Global_Validate_DORLAZA_ArticleState_ArticleName2MissingStartingChar
      Case Validate.Dorlaza.enumValidateDorlazaWeekArticleState.SalesInfoVeUnequalArticleName2
        _Return = MeLanguage.enum_Global_Validate_DORLAZA_ArticleState_SalesInfoVeUnequalArticleName2
      Case Else
        ' Here the break comes before the blank Text is created, the reverse of the other
        ' fallbacks. The returned value is the same either way.
        If Debugger.IsAttached Then Debugger.Break()
        _Return = New Text("", "")
    End Select

    Return _Return
  End Function

  ''' <summary>
  ''' This overload handles agreement validation states. Only UnequalSumValue and UnequalRunTime
  ''' have captions; any other agreement state returns blank Text.
  ''' </summary>
  Public Function getStatusText(value As Validate.Dorlaza.enumValidateDorlazaWeekAgreementState) As Text
    Dim _Return As Text = Nothing

    Select Case value
      Case Validate.Dorlaza.enumValidateDorlazaWeekAgreementState.UnequalSumValue
        _Return = MeLanguage.enum_Global_Validate_DORLAZA_Agreement_UnequalSumValue
      Case Validate.Dorlaza.enumValidateDorlazaWeekAgreementState.UnequalRunTime
        _Return = MeLanguage.enum_Global_Validate_DORLAZA_Agreement_UnequalRunTime
      ' If a new agreement state is added without a Case here, it shows as blank text, and an
      ' attached debugger pauses on this branch.
      Case Else
        _Return = New Text("", "")
        If Debugger.IsAttached Then
          Debugger.Break()
        End If
    End Select

    Return _Return
  End Function

  ''' <summary>
  ''' Maps a statistic map display type to its caption. At national level only Plz1, 2, 3 and 5
  ''' are listed, and each state lists just the levels it has captions for. A new enum member needs
  ''' both a case here and a matching language entry, or it shows as blank text.
  ''' </summary>
  Public Function getStatisticDisplayType(enumDisplayType As Statistic.enumDisplayType) As Text
    ' As in the other Text mappings, every Case assigns _Return, so the Nothing start value never
    ' reaches the Return.
    Dim _Return As Text = Nothing

    Select Case enumDisplayType
      Case Statistic.enumDisplayType.None
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_None

      ' The nationwide postcode levels Plz1, Plz2, Plz3 and Plz5.
      Case Statistic.enumDisplayType.Plz1
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Plz1
      Case Statistic.enumDisplayType.Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Plz2
      Case Statistic.enumDisplayType.Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Plz3
      Case Statistic.enumDisplayType.Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Plz5

      ' The federal-state overview level sits between the nationwide postcode levels and the
      ' per-state groups. It is mapped on its own entry.
      Case Statistic.enumDisplayType.Bundeslander
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bundeslander

      ' Each state group that follows maps a Basis level and then whichever of Landkreis and Plz2
      ' to Plz5 that state has. For Baden-Württemberg this is Basis, Landkreis and Plz2 through
      ' Plz5.
      Case Statistic.enumDisplayType.BadenWuerttenberg_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Basis
      Case Statistic.enumDisplayType.BadenWuerttenberg_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Landkreis
      Case Statistic.enumDisplayType.BadenWuerttenberg_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz2
      Case Statistic.enumDisplayType.BadenWuerttenberg_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz3
      Case Statistic.enumDisplayType.BadenWuerttenberg_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz4
      Case Statistic.enumDisplayType.BadenWuerttenberg_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_BadenWuerttenberg_Plz5

      ' Bayern lists only Basis, Landkreis, Plz2 and Plz3. A Bayern_Plz4 or Bayern_Plz5 value
      ' would therefore reach Case Else and show blank.
      Case Statistic.enumDisplayType.Bayern_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bayern_Basis
      Case Statistic.enumDisplayType.Bayern_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bayern_Landkreis
      Case Statistic.enumDisplayType.Bayern_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bayern_Plz2
      Case Statistic.enumDisplayType.Bayern_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bayern_Plz3

      ' Berlin uses a Statdteile level in place of Landkreis, and it has Plz2, Plz3 and Plz5 but
      ' no Plz4.
      Case Statistic.enumDisplayType.Berlin_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Berlin_Basis
      Case Statistic.enumDisplayType.Berlin_Statdteile
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Berlin_Statdteile
      Case Statistic.enumDisplayType.Berlin_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Berlin_Plz2
      Case Statistic.enumDisplayType.Berlin_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Berlin_Plz3
      Case Statistic.enumDisplayType.Berlin_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Berlin_Plz5

      ' Brandenburg, and the states after it that list all six levels, follow the full pattern:
      ' Basis, Landkreis, then Plz2 through Plz5.
      Case Statistic.enumDisplayType.Brandenburg_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Brandenburg_Basis
      Case Statistic.enumDisplayType.Brandenburg_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Brandenburg_Landkreis
      Case Statistic.enumDisplayType.Brandenburg_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Brandenburg_Plz2
      Case Statistic.enumDisplayType.Brandenburg_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Brandenburg_Plz3
      Case Statistic.enumDisplayType.Brandenburg_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Brandenburg_Plz4
      Case Statistic.enumDisplayType.Brandenburg_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Brandenburg_Plz5

      Case Statistic.enumDisplayType.Bremen_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bremen_Basis
      Case Statistic.enumDisplayType.Bremen_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bremen_Landkreis
      Case Statistic.enumDisplayType.Bremen_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bremen_Plz2
      Case Statistic.enumDisplayType.Bremen_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bremen_Plz3
      Case Statistic.enumDisplayType.Bremen_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bremen_Plz4
      Case Statistic.enumDisplayType.Bremen_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Bremen_Plz5

      ' Hamburg has no Landkreis and no Plz4 level. Only Basis, Plz2, Plz3 and Plz5 get captions.
      Case Statistic.enumDisplayType.Hamburg_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hamburg_Basis
      Case Statistic.enumDisplayType.Hamburg_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hamburg_Plz2
      Case Statistic.enumDisplayType.Hamburg_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hamburg_Plz3
      Case Statistic.enumDisplayType.Hamburg_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hamburg_Plz5

      Case Statistic.enumDisplayType.Hessen_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hessen_Basis
      Case Statistic.enumDisplayType.Hessen_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hessen_Landkreis
      Case Statistic.enumDisplayType.Hessen_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hessen_Plz2
      Case Statistic.enumDisplayType.Hessen_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hessen_Plz3
      Case Statistic.enumDisplayType.Hessen_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hessen_Plz4
      Case Statistic.enumDisplayType.Hessen_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Hessen_Plz5

      Case Statistic.enumDisplayType.MecklenburgVorpommern_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Basis
      Case Statistic.enumDisplayType.MecklenburgVorpommern_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Landkreis
      Case Statistic.enumDisplayType.MecklenburgVorpommern_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz2
      Case Statistic.enumDisplayType.MecklenburgVorpommern_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz3
      Case Statistic.enumDisplayType.MecklenburgVorpommern_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz4
      Case Statistic.enumDisplayType.MecklenburgVorpommern_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz5

      Case Statistic.enumDisplayType.Niedersachsen_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Niedersachsen_Basis
      Case Statistic.enumDisplayType.Niedersachsen_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Niedersachsen_Landkreis
      Case Statistic.enumDisplayType.Niedersachsen_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz2
      Case Statistic.enumDisplayType.Niedersachsen_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz3
      Case Statistic.enumDisplayType.Niedersachsen_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz4
      Case Statistic.enumDisplayType.Niedersachsen_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz5

      Case Statistic.enumDisplayType.NordrheinWestfalen_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Basis
      Case Statistic.enumDisplayType.NordrheinWestfalen_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Landkreis
      Case Statistic.enumDisplayType.NordrheinWestfalen_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz2
      Case Statistic.enumDisplayType.NordrheinWestfalen_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz3
      Case Statistic.enumDisplayType.NordrheinWestfalen_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz4
      Case Statistic.enumDisplayType.NordrheinWestfalen_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz5

      Case Statistic.enumDisplayType.RheinlandPfalz_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Basis
      Case Statistic.enumDisplayType.RheinlandPfalz_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Landkreis
      Case Statistic.enumDisplayType.RheinlandPfalz_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz2
      Case Statistic.enumDisplayType.RheinlandPfalz_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz3
      Case Statistic.enumDisplayType.RheinlandPfalz_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz4
      Case Statistic.enumDisplayType.RheinlandPfalz_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz5

      Case Statistic.enumDisplayType.Saarland_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Saarland_Basis
      Case Statistic.enumDisplayType.Saarland_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Saarland_Landkreis
      Case Statistic.enumDisplayType.Saarland_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Saarland_Plz2
      Case Statistic.enumDisplayType.Saarland_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Saarland_Plz3
      Case Statistic.enumDisplayType.Saarland_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Saarland_Plz4
      Case Statistic.enumDisplayType.Saarland_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Saarland_Plz5

      Case Statistic.enumDisplayType.Sachsen_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Sachsen_Basis
      Case Statistic.enumDisplayType.Sachsen_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Sachsen_Landkreis
      Case Statistic.enumDisplayType.Sachsen_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Sachsen_Plz2
      Case Statistic.enumDisplayType.Sachsen_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Sachsen_Plz3
      Case Statistic.enumDisplayType.Sachsen_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Sachsen_Plz4
      Case Statistic.enumDisplayType.Sachsen_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Sachsen_Plz5

      Case Statistic.enumDisplayType.SachsenAnhalt_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Basis
      Case Statistic.enumDisplayType.SachsenAnhalt_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Landkreis
      Case Statistic.enumDisplayType.SachsenAnhalt_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz2
      Case Statistic.enumDisplayType.SachsenAnhalt_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz3
      Case Statistic.enumDisplayType.SachsenAnhalt_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz4
      Case Statistic.enumDisplayType.SachsenAnhalt_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz5

      Case Statistic.enumDisplayType.SchleswigHolstein_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Basis
      Case Statistic.enumDisplayType.SchleswigHolstein_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Landkreis
      Case Statistic.enumDisplayType.SchleswigHolstein_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz2
      Case Statistic.enumDisplayType.SchleswigHolstein_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz3
      Case Statistic.enumDisplayType.SchleswigHolstein_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz4
      Case Statistic.enumDisplayType.SchleswigHolstein_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz5

      ' Thueringen is the last state group. Any display type not matched by this point goes to
      ' Case Else.
      Case Statistic.enumDisplayType.Thueringen_Basis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Thueringen_Basis
      Case Statistic.enumDisplayType.Thueringen_Landkreis
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Thueringen_Landkreis
      Case Statistic.enumDisplayType.Thueringen_Plz2
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Thueringen_Plz2
      Case Statistic.enumDisplayType.Thueringen_Plz3
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Thueringen_Plz3
      Case Statistic.enumDisplayType.Thueringen_Plz4
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Thueringen_Plz4
      Case Statistic.enumDisplayType.Thueringen_Plz5
        _Return = MeLanguage.enum_Global_StatisticMap_DisplayType_Thueringen_Plz5
      ' Unlike the other Text mappings, this fallback does not call Debugger.Break. An unmapped
      ' display type quietly becomes a blank Text even during debugging.
      Case Else
        _Return = New Text("", "")
    End Select

    Return _Return
  End Function

  ''' <summary>
  ''' Returns the caption for where a document came from, either Billing or CommercialAgency. Unlike
  ''' the other methods, it first checks whether MeLanguage is set, so it can also be called before
  ''' that member has been assigned.
  ''' </summary>
  Public Function getDocumentSourceFromEnum(enumDocumentSource As CSStructure.enumDocumentSource) As String

    ' The "Is Nothing = False" form is a not-Nothing test. When it holds, every branch of this
    ' Select returns, so control never reaches the final Return from this side.
    If MeLanguage Is Nothing = False Then
      Select Case enumDocumentSource
        Case CSStructure.enumDocumentSource.Billing
          Return MeLanguage.des_Main_Document_SourceBilling
        Case CSStructure.enumDocumentSource.CommercialAgency
          Return MeLanguage.des_Main_Document_SourceCommercialAgency
        ' Document sources other than the two mapped ones return an empty string, not "-".
        Case Else
          Return ""
      End Select
    Else
      ' Without MeLanguage, a new LanguageOptions instance is created on every call and read for
      ' the same two entries. The captions then come from whatever that new instance holds, not
      ' from MeLanguage.
      Dim myLanguage As New JalraTor.Language.LanguageOptions
      ' This Select has no Case Else. Unmapped sources leave the If block and reach the Return
      ' after it.
      Select Case enumDocumentSource
        Case CSStructure.enumDocumentSource.Billing
          Return myLanguage.des_Main_Document_SourceBilling
        Case CSStructure.enumDocumentSource.CommercialAgency
          Return myLanguage.des_Main_Document_SourceCommercialAgency
      End Select
    End If

    ' Reached only from the branch where MeLanguage is Nothing, when the source is neither Billing
    ' nor CommercialAgency. As in the branch above, the result is an empty string.
    Return ""
  End Function

End Class
