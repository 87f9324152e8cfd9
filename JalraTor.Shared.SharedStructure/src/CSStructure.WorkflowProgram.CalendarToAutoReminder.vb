' Holds settings objects for several workflow program areas and builds the SQL fragments used to
' load them. Most classes pair a field set with shared functions. getSqlFieldsString lists the
' table's own columns under a caller-chosen alias. getSqlBlockFieldsString adds nested columns
' and, if requested, save-info columns. getSqlBlockJoinString supplies the LEFT JOINs, naming its
' save-info joins from the same prefix plus Neu and Ae. dbTableName and dbPrimaryFieldName give
' each class's table and key column.
Partial Public Class CSStructure
    Partial Public Class clsWorkflowProgram_Calendar
        Implements ICloneable

        ''' <summary>
        ''' Appends join fragments in a fixed order: the A_SMTP join under the literal alias SMTP,
        ''' then three holiday-group joins and one event-type join keyed on columns of the
        ''' tmpPrefixNoPoint row, then two A_Haupt joins only when getSaveInfo is True. The
        ''' fragments written here end with a space, so the pieces concatenate without extra
        ''' separators.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, SMTPSource As enumMailSource, getSaveInfo As Boolean) As String
            With New System.Text.StringBuilder
                ' The alias SMTP does not depend on tmpPrefixNoPoint, so only one such join can
                ' appear in a statement, and any select-list columns meant for this row must use
                ' the prefix SMTP.
                .Append("LEFT JOIN A_SMTP AS SMTP ON SMTP.SMTP_Quelle = " & SMTPSource & " AND SMTP.LoeschDat IS NULL ")
                ' Each holiday-group join gets its own alias and the foreign-key column of the
                ' prefixed row; the three aliases must differ because they end up in one
                ' statement.
                .Append(clsHolidayGroup.getSqlBlockCompleteJoinString("SonGrp_Krank", tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_Krank", False))
                .Append(clsHolidayGroup.getSqlBlockCompleteJoinString("SonGrp_Urlaub", tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_Urlaub", False))
                .Append(clsHolidayGroup.getSqlBlockCompleteJoinString("SonGrp_BetriebsUrlaub", tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_BetriebsUrlaub", False))
                .Append(clsEventType.getSqlBlockCompleteJoinString("EArt_Termin", tmpPrefixNoPoint & ".KonProgCal_EArtIdKey_Termin", False))
                ' With tmpPrefixNoPoint = "Cal" this yields LEFT JOIN A_Haupt AS CalNeu ON
                ' Cal.NeuHptUserIdKey = CalNeu.Hpt_IdKey AND CalNeu.LoeschDat IS NULL, followed by
                ' the same join for CalAe on AeHptUserIdKey. The alias is the prefix with Neu or
                ' Ae appended directly, with no dot. With getSaveInfo False an empty string is
                ' appended.
                .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu" & " ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu" & ".LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae" & " ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae" & ".LoeschDat IS NULL ", ""))
                Return .ToString
            End With
        End Function

        ''' <summary>
        ''' Declared without As, so the getter returns Object holding the table name string.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_KonstantenProgramm_Calendar"
            End Get
        End Property

        ''' <summary>
        ''' Key column of that table, also returned as Object.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KonProgCal_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Flag set stored in auto-implemented properties; there is no constructor, so clsSaveInfo
    ''' stays Nothing until assigned.
    ''' </summary>
    Public Class clsWorkflowProgram_KanBan
        Implements ICloneable

        ''' <summary>
        ''' The property initializer gives IdKey -1, the same start value the other classes here set
        ''' in their constructors.
        ''' </summary>
        Public Property IdKey As Int64 = -1
        Public Property CommercialAgency_Offering As Boolean = False
        Public Property CommercialAgency_Order As Boolean = False
        Public Property CommercialAgency_Delivery As Boolean = False
        Public Property CommercialAgency_Bill As Boolean = False
        Public Property CommercialAgency_Credit As Boolean = False
        Public Property Billing_Retoure As Boolean = False
        Public Property Billing_Offering As Boolean = False
        Public Property Billing_Order As Boolean = False
        Public Property Billing_Delivery As Boolean = False
        Public Property Billing_Bill As Boolean = False
        Public Property Billing_Credit As Boolean = False
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Builds a new instance and copies every flag and IdKey by value; clsSaveInfo is replaced
        ''' by its own Clone result, so the copy does not share that object with the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            With Me
                Dim tmpClone As New clsWorkflowProgram_KanBan
                tmpClone.IdKey = .IdKey
                tmpClone.CommercialAgency_Offering = .CommercialAgency_Offering
                tmpClone.CommercialAgency_Order = .CommercialAgency_Order
                tmpClone.CommercialAgency_Delivery = .CommercialAgency_Delivery
                tmpClone.CommercialAgency_Bill = .CommercialAgency_Bill
                tmpClone.CommercialAgency_Credit = .CommercialAgency_Credit
                tmpClone.Billing_Retoure = .Billing_Retoure
                tmpClone.Billing_Offering = .Billing_Offering
                tmpClone.Billing_Order = .Billing_Order
                tmpClone.Billing_Delivery = .Billing_Delivery
                tmpClone.Billing_Bill = .Billing_Bill
                tmpClone.Billing_Credit = .Billing_Credit
                ' The Nothing check lets Clone work on instances whose clsSaveInfo was never
                ' assigned.
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                Return tmpClone
            End With
        End Function

        ''' <summary>
        ''' Each column is aliased as prefix.Column in brackets, so the dot becomes part of the
        ''' result column name. For example, prefix "KB" gives KB.KonProgKBn_IdKey AS
        ''' [KB.KonProgKBn_IdKey]. Every entry, including the last, ends with ", ", so the string
        ''' must be followed by further columns before FROM.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Return tmpPrefixNoPoint & ".KonProgKBn_IdKey AS [" & tmpPrefixNoPoint & ".KonProgKBn_IdKey], " _
                & tmpPrefixNoPoint & ".KonProgKBn_HV_Ang AS [" & tmpPrefixNoPoint & ".KonProgKBn_HV_Ang], " _
                & tmpPrefixNoPoint & ".KonProgKBn_HV_Auf AS [" & tmpPrefixNoPoint & ".KonProgKBn_HV_Auf], " _
                & tmpPrefixNoPoint & ".KonProgKBn_HV_Lf AS [" & tmpPrefixNoPoint & ".KonProgKBn_HV_Lf], " _
                & tmpPrefixNoPoint & ".KonProgKBn_HV_Rg AS [" & tmpPrefixNoPoint & ".KonProgKBn_HV_Rg], " _
                & tmpPrefixNoPoint & ".KonProgKBn_HV_Gut AS [" & tmpPrefixNoPoint & ".KonProgKBn_HV_Gut], " _
                & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Ang AS [" & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Ang], " _
                & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Auf AS [" & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Auf], " _
                & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Lf AS [" & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Lf], " _
                & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Rg AS [" & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Rg], " _
                & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Gut AS [" & tmpPrefixNoPoint & ".KonProgKBn_Fkt_Gut], "
        End Function

        ''' <summary>
        ''' Adds save-info columns for the same prefix only when getSaveInfo is True; the combined
        ''' string still ends with a comma.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Emits only the two A_Haupt joins built from the prefix, and returns an empty string when
        ''' getSaveInfo is False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, SMTPSource As enumMailSource, getSaveInfo As Boolean) As String
            With New System.Text.StringBuilder
                .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu" & " ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu" & ".LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae" & " ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae" & ".LoeschDat IS NULL ", ""))
                Return .ToString
            End With
        End Function

        ''' <summary>
        ''' Table and key column names, typed as Object as in the other classes here.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_KonstantenProgramm_KanBan"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KonProgKBn_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Settings loaded together with one A_SMTP row. getSqlBlockFieldsString reads mail-adjustment
    ''' columns under the alias SMTP, which only getSqlBlockJoinString provides, so the two must be
    ''' used as a pair.
    ''' </summary>
    Public Class clsWorkflowProgram_Savety
        Implements ICloneable

        Public IdKey As Int64
        Public PasswordSave As Boolean
        Public PasswordClassification As enumClassification
        Public User_Automatic As enumAutomatic
        Public User_AutomaticRythm As Integer
        Public Agent_Automatic As enumAutomatic
        Public Agent_AutomaticRythm As Integer
        Public TFA_Type As enumTwoFactAuthType
        Public TFA_Validity As enumTwoFactAuthVerifiedDuration
        Public clsSMTPMailAdjustment_TFA_SMTP As clsSMTPMailAdjustment
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Explicit values fix each member's Integer, so converting to and from numbers does not
        ''' depend on declaration order.
        ''' </summary>
        Public Enum enumAutomatic As Integer
            None = 0
            Day = 1
            Week = 2
            Month = 3
        End Enum

        ''' <summary>
        ''' Sets IdKey to -1, PasswordSave to True, both automatic rhythms to None with value 0, and
        ''' the two-factor type and validity to None. The mail adjustment object is created here so
        ''' Clone can call its Clone directly; clsSaveInfo stays Nothing.
        ''' </summary>
        Public Sub New()
            IdKey = -1
            PasswordSave = True
            PasswordClassification = enumClassification.VeryWeak
            User_Automatic = enumAutomatic.None
            User_AutomaticRythm = 0
            Agent_Automatic = enumAutomatic.None
            Agent_AutomaticRythm = 0
            TFA_Type = enumTwoFactAuthType.None
            TFA_Validity = enumTwoFactAuthVerifiedDuration.None
            clsSMTPMailAdjustment_TFA_SMTP = New clsSMTPMailAdjustment
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            With Me
                Dim tmpClone As New clsWorkflowProgram_Savety
                tmpClone.IdKey = .IdKey
                tmpClone.PasswordSave = .PasswordSave
                tmpClone.PasswordClassification = .PasswordClassification
                tmpClone.User_Automatic = .User_Automatic
                tmpClone.User_AutomaticRythm = .User_AutomaticRythm
                tmpClone.Agent_Automatic = .Agent_Automatic
                tmpClone.Agent_AutomaticRythm = .Agent_AutomaticRythm
                tmpClone.TFA_Type = .TFA_Type
                tmpClone.TFA_Validity = .TFA_Validity
                ' Unlike clsSaveInfo, this has no Nothing check; it relies on the constructor
                ' having created the object. Assigning Nothing to that field later makes Clone
                ' throw a NullReferenceException.
                tmpClone.clsSMTPMailAdjustment_TFA_SMTP = .clsSMTPMailAdjustment_TFA_SMTP.Clone
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                Return tmpClone
            End With
        End Function

        ''' <summary>
        ''' Nine columns, each aliased as prefix.Column and followed by ", ", like the other select
        ''' lists.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Return tmpPrefixNoPoint & ".KonProgSavety_IdKey AS [" & tmpPrefixNoPoint & ".KonProgSavety_IdKey], " _
                & tmpPrefixNoPoint & ".KonProgSavety_MinimumPasswortKlassifikation AS [" & tmpPrefixNoPoint & ".KonProgSavety_MinimumPasswortKlassifikation], " _
                & tmpPrefixNoPoint & ".KonProgSavety_Passwortspeicherung AS [" & tmpPrefixNoPoint & ".KonProgSavety_Passwortspeicherung], " _
                & tmpPrefixNoPoint & ".KonProgSavety_User_PasswortAktualisieren_Rythmus AS [" & tmpPrefixNoPoint & ".KonProgSavety_User_PasswortAktualisieren_Rythmus], " _
                & tmpPrefixNoPoint & ".KonProgSavety_User_PasswortAktualisieren_Rythmus_Wert AS [" & tmpPrefixNoPoint & ".KonProgSavety_User_PasswortAktualisieren_Rythmus_Wert], " _
                & tmpPrefixNoPoint & ".KonProgSavety_Vt_PasswortAktualisieren_Rythmus AS [" & tmpPrefixNoPoint & ".KonProgSavety_Vt_PasswortAktualisieren_Rythmus], " _
                & tmpPrefixNoPoint & ".KonProgSavety_Vt_PasswortAktualisieren_Rythmus_Wert AS [" & tmpPrefixNoPoint & ".KonProgSavety_Vt_PasswortAktualisieren_Rythmus_Wert], " _
                & tmpPrefixNoPoint & ".KonProgSavety_ZFAArt AS [" & tmpPrefixNoPoint & ".KonProgSavety_ZFAArt], " _
                & tmpPrefixNoPoint & ".KonProgSavety_ZFA_Dauer AS [" & tmpPrefixNoPoint & ".KonProgSavety_ZFA_Dauer], "
        End Function

        ''' <summary>
        ''' Parts in order: own columns, then mail-adjustment columns under the fixed prefix SMTP
        ''' regardless of tmpPrefixNoPoint, then save-info columns if requested. Without the A_SMTP
        ''' join from getSqlBlockJoinString, the SMTP columns cannot be resolved.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) _
                & clsSMTPMailAdjustment.getSqlFieldsString("SMTP") _
                & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Joins the A_SMTP row whose SMTP_Quelle equals SMTPSource and whose LoeschDat is NULL,
        ''' then the optional save-info joins. Because it is a LEFT JOIN, the settings row is kept
        ''' even when no SMTP row matches; its SMTP columns then come back NULL.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, SMTPSource As enumMailSource, getSaveInfo As Boolean) As String
            With New System.Text.StringBuilder
                .Append("LEFT JOIN A_SMTP AS SMTP ON SMTP.SMTP_Quelle = " & SMTPSource & " AND SMTP.LoeschDat IS NULL ")
                .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu" & " ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu" & ".LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae" & " ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae" & ".LoeschDat IS NULL ", ""))
                Return .ToString
            End With
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "B_KonstantenProgramm_Sicherheit"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KonProgSavety_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Start settings made of a date object, two flags and optional save info; the constructor
    ''' creates the date object so that Clone can copy it.
    ''' </summary>
    Public Class clsWorkflowProgram_Start
        Implements ICloneable

        Public IdKey As Int64
        Public clsCSDate_Start As clsCSDate
        Public setUser As Boolean
        Public Canceled As Boolean
        Public clsSaveInfo As clsSaveInfo

        Public Sub New()
            IdKey = -1
            clsCSDate_Start = New clsCSDate
            setUser = False
            Canceled = False
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            With Me
                Dim tmpClone As New clsWorkflowProgram_Start
                tmpClone.IdKey = .IdKey
                ' Relies on clsCSDate_Start being non-Nothing, which the constructor ensures;
                ' assigning Nothing later makes Clone throw.
                tmpClone.clsCSDate_Start = .clsCSDate_Start.Clone
                tmpClone.setUser = .setUser
                tmpClone.Canceled = .Canceled
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                Return tmpClone
            End With
        End Function

        ''' <summary>
        ''' Four columns under the given prefix, each aliased and followed by ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Return tmpPrefixNoPoint & ".KonProgStart_IdKey AS [" & tmpPrefixNoPoint & ".KonProgStart_IdKey], " _
                & tmpPrefixNoPoint & ".KonProgStart_Dat AS [" & tmpPrefixNoPoint & ".KonProgStart_Dat], " _
                & tmpPrefixNoPoint & ".KonProgStart_SetUser AS [" & tmpPrefixNoPoint & ".KonProgStart_SetUser], " _
                & tmpPrefixNoPoint & ".KonProgStart_Cancel AS [" & tmpPrefixNoPoint & ".KonProgStart_Cancel], "
        End Function

        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' This table only has save-info joins, so with getSaveInfo False the result is empty and
        ''' the statement needs no extra joins for these settings.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, SMTPSource As enumMailSource, getSaveInfo As Boolean) As String
            With New System.Text.StringBuilder
                .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu" & " ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu" & ".LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae" & " ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae" & ".Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae" & ".LoeschDat IS NULL ", ""))
                Return .ToString
            End With
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "B_KonstantenProgramm_Start"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KonProgStart_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsWorkflowProgram_AutoReminder
        Implements ICloneable

        Public IdKey As Int64
        Public AgreementTermination As Boolean
        Public AgreementTermination_Delay As Integer 'Verzögerung in Tagen nach Kündigung
        Public AgreementTermination_Priority As enumPriority
        ''' <summary>
        ''' Event types and administrators are held as objects rather than keys. The constructor
        ''' fills each one with a new instance, which Clone depends on.
        ''' </summary>
        Public AgreementTermination_Event_clsEventType As clsEventType
        Public AgreementTermination_Event_Title As String
        Public AgreementTermination_Reminder_clsMain_Administrator As clsMain
        Public AgreementTermination_Reminder_clsEventType As clsEventType
        Public AgreementTermination_Reminder_Title As String
        Public AgreementGradulation As Boolean
        Public AgreementGradulation_Delay As Integer 'in Tagen nach Abschluss
        Public AgreementGradulation_RepeatDays As Integer 'in Tagen
        Public AgreementGradulation_RepeatCount As Integer
        Public AgreementGradulation_Priority As enumPriority
        Public AgreementGradulation_Event_clsEventType As clsEventType
        Public AgreementGradulation_Event_Title As String
        Public AgreementGradulation_Reminder_clsMain_Administrator As clsMain
        Public AgreementGradulation_Reminder_clsEventType As clsEventType
        Public AgreementGradulation_Reminder_Title As String
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Both groups start with their Boolean flag False, zero delays and repeats, priority None
        ''' and empty titles. Each group also gets fresh clsEventType and clsMain instances;
        ''' clsSaveInfo is left Nothing.
        ''' </summary>
        Public Sub New()
            IdKey = -1
            AgreementTermination = False
            AgreementTermination_Delay = 0
            AgreementTermination_Priority = enumPriority.None
            AgreementTermination_Event_clsEventType = New clsEventType
            AgreementTermination_Event_Title = ""
            AgreementTermination_Reminder_clsMain_Administrator = New clsMain
            AgreementTermination_Reminder_clsEventType = New clsEventType
            AgreementTermination_Reminder_Title = ""
            AgreementGradulation = False
            AgreementGradulation_Delay = 0
            AgreementGradulation_RepeatDays = 0
            AgreementGradulation_RepeatCount = 0
            AgreementGradulation_Priority = enumPriority.None
            AgreementGradulation_Event_clsEventType = New clsEventType
            AgreementGradulation_Event_Title = ""
            AgreementGradulation_Reminder_clsMain_Administrator = New clsMain
            AgreementGradulation_Reminder_clsEventType = New clsEventType
            AgreementGradulation_Reminder_Title = ""
        End Sub

        ''' <summary>
        ''' Copies numbers, flags and titles directly; .NET strings are immutable, so a shared title
        ''' cannot change through the copy. It calls Clone on each of the six event-type and
        ''' administrator objects, so editing the copy's nested objects leaves the original
        ''' untouched.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            With Me
                Dim tmpClone As New clsWorkflowProgram_AutoReminder
                tmpClone.IdKey = .IdKey
                tmpClone.AgreementTermination = .AgreementTermination
                tmpClone.AgreementTermination_Delay = .AgreementTermination_Delay
                tmpClone.AgreementTermination_Priority = .AgreementTermination_Priority
                tmpClone.AgreementTermination_Event_clsEventType = .AgreementTermination_Event_clsEventType.Clone
                tmpClone.AgreementTermination_Event_Title = .AgreementTermination_Event_Title
                tmpClone.AgreementTermination_Reminder_clsMain_Administrator = .AgreementTermination_Reminder_clsMain_Administrator.Clone
                tmpClone.AgreementTermination_Reminder_clsEventType = .AgreementTermination_Reminder_clsEventType.Clone
                tmpClone.AgreementTermination_Reminder_Title = .AgreementTermination_Reminder_Title
                tmpClone.AgreementGradulation = .AgreementGradulation
                tmpClone.AgreementGradulation_Delay = .AgreementGradulation_Delay
                tmpClone.AgreementGradulation_RepeatDays = .AgreementGradulation_RepeatDays
                tmpClone.AgreementGradulation_RepeatCount = .AgreementGradulation_RepeatCount
                tmpClone.AgreementGradulation_Priority = .AgreementGradulation_Priority
                tmpClone.AgreementGradulation_Event_clsEventType = .AgreementGradulation_Event_clsEventType.Clone
                tmpClone.AgreementGradulation_Event_Title = .AgreementGradulation_Event_Title
                tmpClone.AgreementGradulation_Reminder_clsMain_Administrator = .AgreementGradulation_Reminder_clsMain_Administrator.Clone
                tmpClone.AgreementGradulation_Reminder_clsEventType = .AgreementGradulation_Reminder_clsEventType.Clone
                tmpClone.AgreementGradulation_Reminder_Title = .AgreementGradulation_Reminder_Title
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                Return tmpClone
            End With
        End Function

        ''' <summary>
        ''' Nineteen columns: the key, then eight VtrKuendigung columns and ten VtrAbschluss
        ''' columns. Each is aliased as prefix.Column and followed by ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Return tmpPrefixNoPoint & ".KonProgWv_IdKey AS [" & tmpPrefixNoPoint & ".KonProgWv_IdKey], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_VerzoegerungTg AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_VerzoegerungTg], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Prioritaet AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Prioritaet], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_E_EArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_E_EArtIdKey], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_E_Titel AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_E_Titel], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_AdminHptIdKey AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_AdminHptIdKey], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_EArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_EArtIdKey], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_Titel AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_Titel], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_VerzoegerungTg AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_VerzoegerungTg], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_WiederholungTg AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_WiederholungTg], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_AnzWiederholung AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_AnzWiederholung], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Prioritaet AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Prioritaet], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_E_EArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_E_EArtIdKey], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_E_Titel AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_E_Titel], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_AdminHptIdKey AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_AdminHptIdKey], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_EArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_EArtIdKey], " _
                & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_Titel AS [" & tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_Titel], "
        End Function

        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            ' After the table's own columns, appends the columns of six related objects under
            ' fixed prefixes: VtrKuendigung_EArt, VtrKuendigung_WvAdmin, VtrKuendigung_WvEArt and
            ' the three VtrAbschluss counterparts. Save-info columns follow only if requested.
            ' These prefixes ignore tmpPrefixNoPoint, so the statement must join the related
            ' tables under exactly these aliases, and two such blocks in one statement would
            ' repeat them.
            Return getSqlFieldsString(tmpPrefixNoPoint) & clsEventType.getSqlFieldsString("VtrKuendigung_EArt") & clsMain.getSqlFieldsString("VtrKuendigung_WvAdmin") & clsEventType.getSqlFieldsString("VtrKuendigung_WvEArt") & clsEventType.getSqlFieldsString("VtrAbschluss_EArt") & clsMain.getSqlFieldsString("VtrAbschluss_WvAdmin") & clsEventType.getSqlFieldsString("VtrAbschluss_WvEArt") & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

    End Class

End Class
