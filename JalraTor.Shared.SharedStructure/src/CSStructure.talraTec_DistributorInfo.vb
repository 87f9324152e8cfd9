' Holds a configuration record with forty numbered input slots and its dependency rows, and builds
' the SQL fragments that load both from the database. Callers reach the slots as forty fields, by
' number through GetInputByNumber and SetInputByNumber, or together through GetInputArray, and
' MaxStepCounter ties that count to the column loops. The interface ids come from the nested
' association, event type and dispatch objects, and an id of zero or below counts as no value.
' getSqlBlockFieldsString builds a column list whose aliases match the joins from
' getSqlBlockCompleteJoinString, so both need the same prefix and getSaveInfo flag to fit together
' in one query.
Imports JalraTor.[Shared].SharedStructure
Imports JalraTor.[Shared].SharedEnums
Imports JalraTor.Commons
Imports System.Xml.Serialization

Imports System.Net.WebRequestMethods.File
Imports System.IO.Stream
Imports Newtonsoft.Json
Imports JalraTor.CS_SharedStructure
Imports CS_SharedStructure


Partial Public Class CSStructure


#Region "Supplierinfo MORE"
    Partial Public Class clsHelp_MoreProtocolPrioritaet
        Implements iMoreProtocolPrioritaet

        ''' <summary>
        ''' Plain auto-property, so unlike the computed version in clstalraTec_DistributorInfo it
        ''' keeps whatever value is assigned to it.
        ''' </summary>
        Public Property DeliveryType_IdKey As Nullable(Of Long) Implements iMoreProtocolPrioritaet.DeliveryType_IdKey
        ''' <summary>
        ''' Has no Implements clause, so callers reach it only through the class type, not through
        ''' iMoreProtocolPrioritaet.
        ''' </summary>
        Public Property Association_IdKey As Nullable(Of Long)
    End Class

    ''' <summary>
    ''' One row of C_HauptLieferantZusatzMORE (see dbTableName), with its lookups held as nested
    ''' objects and its forty step inputs as separate fields.
    ''' </summary>
    Public Class clstalraTec_DistributorInfo
        Implements ICloneable, iMoreProtocolPrioritaet 'Aktion Kundeninfo mit Wolf

        ''' <summary>
        ''' Number of Input fields and of numbered column groups. The SQL loops, GetInputArray,
        ''' GetInputByNumber and SetInputByNumber all assume 40, so changing it means adding or
        ''' removing fields and Select cases too.
        ''' </summary>
        Public Const MaxStepCounter As Integer = 40
        Public IdKey As Long
        Public MainIdKey As Long
        ''' <summary>
        ''' The interface-related ids are read from this object's IdKey. Clone calls Clone on it
        ''' without a null check, so it must never be set to Nothing.
        ''' </summary>
        Public clsMain_Association As New clsMain
        Public clsEventType As New clsEventType
        Public clsDispatch As New clsDispatch
        ''' <summary>
        ''' Starts True, as does memActive. Clone copies both, so a clone keeps any difference
        ''' between them.
        ''' </summary>
        Public active As Boolean = True
        Public memActive As Boolean = True
        Public MailActive As Boolean = False
        ''' <summary>
        ''' Like every nested object except clsSaveInfo, created up front so Clone can call Clone on
        ''' it directly.
        ''' </summary>
        Public clsDate_MailActiveFrom As New clsCSDate
        Public clsDate_MailActiveTo As New clsCSDate
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so string operations on it need no null
        ''' check.
        ''' </summary>
        Public MailAddress As String = ""
        ''' <summary>
        ''' Input1 to Input40 are slots 1 to 40. GetInputByNumber(n) and GetInputArray()(n - 1) both
        ''' return the same slot.
        ''' </summary>
        Public Input1 As New clstalraTec_DistributorInfoInput
        Public Input2 As New clstalraTec_DistributorInfoInput
        Public Input3 As New clstalraTec_DistributorInfoInput
        Public Input4 As New clstalraTec_DistributorInfoInput
        Public Input5 As New clstalraTec_DistributorInfoInput
        Public Input6 As New clstalraTec_DistributorInfoInput
        Public Input7 As New clstalraTec_DistributorInfoInput
        Public Input8 As New clstalraTec_DistributorInfoInput
        Public Input9 As New clstalraTec_DistributorInfoInput
        Public Input10 As New clstalraTec_DistributorInfoInput
        Public Input11 As New clstalraTec_DistributorInfoInput
        Public Input12 As New clstalraTec_DistributorInfoInput
        Public Input13 As New clstalraTec_DistributorInfoInput
        Public Input14 As New clstalraTec_DistributorInfoInput
        Public Input15 As New clstalraTec_DistributorInfoInput
        Public Input16 As New clstalraTec_DistributorInfoInput
        Public Input17 As New clstalraTec_DistributorInfoInput
        Public Input18 As New clstalraTec_DistributorInfoInput
        Public Input19 As New clstalraTec_DistributorInfoInput
        Public Input20 As New clstalraTec_DistributorInfoInput
        Public Input21 As New clstalraTec_DistributorInfoInput
        Public Input22 As New clstalraTec_DistributorInfoInput
        Public Input23 As New clstalraTec_DistributorInfoInput
        Public Input24 As New clstalraTec_DistributorInfoInput
        Public Input25 As New clstalraTec_DistributorInfoInput
        Public Input26 As New clstalraTec_DistributorInfoInput
        Public Input27 As New clstalraTec_DistributorInfoInput
        Public Input28 As New clstalraTec_DistributorInfoInput
        Public Input29 As New clstalraTec_DistributorInfoInput
        Public Input30 As New clstalraTec_DistributorInfoInput
        Public Input31 As New clstalraTec_DistributorInfoInput
        Public Input32 As New clstalraTec_DistributorInfoInput
        Public Input33 As New clstalraTec_DistributorInfoInput
        Public Input34 As New clstalraTec_DistributorInfoInput
        Public Input35 As New clstalraTec_DistributorInfoInput
        Public Input36 As New clstalraTec_DistributorInfoInput
        Public Input37 As New clstalraTec_DistributorInfoInput
        Public Input38 As New clstalraTec_DistributorInfoInput
        Public Input39 As New clstalraTec_DistributorInfoInput
        Public Input40 As New clstalraTec_DistributorInfoInput

        ''' <summary>
        ''' The only reference field left as Nothing by default; Clone and the SQL builders treat it
        ''' as optional.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Private, so it can only be reached through iMoreProtocolPrioritaet. It returns Nothing
        ''' unless an event type with a positive IdKey is set: IdKey 7 gives 7, IdKey 0 gives
        ''' Nothing.
        ''' </summary>
        Private Property EventType_IdKey As Nullable(Of Long) Implements iMoreProtocolPrioritaet.EventType_IdKey
            Get
                If Me.clsEventType IsNot Nothing AndAlso Me.clsEventType.IdKey > 0 Then
                    Return Me.clsEventType.IdKey
                Else
                    Return Nothing
                End If
            End Get
            Set(value As Nullable(Of Long))

            End Set
        End Property

        ''' <summary>
        ''' Follows the same rule as EventType_IdKey but reads clsDispatch. The setter throws away
        ''' the value, so the id can only change by replacing or editing clsDispatch.
        ''' </summary>
        Private Property DeliveryType_IdKey As Nullable(Of Long) Implements iMoreProtocolPrioritaet.DeliveryType_IdKey
            Get
                If Me.clsDispatch IsNot Nothing AndAlso Me.clsDispatch.IdKey > 0 Then
                    Return Me.clsDispatch.IdKey
                Else
                    Return Nothing
                End If
            End Get
            Set(value As Nullable(Of Long))

            End Set
        End Property

        ''' <summary>
        ''' Public but not bound to the interface. It gives Nothing for a missing association or an
        ''' IdKey of zero or below, and assigning to it has no effect.
        ''' </summary>
        Public Property Association_IdKey As Nullable(Of Long)
            Get
                If Me.clsMain_Association IsNot Nothing AndAlso Me.clsMain_Association.IdKey > 0 Then
                    Return Me.clsMain_Association.IdKey
                Else
                    Return Nothing
                End If
            End Get
            Set(value As Nullable(Of Long))

            End Set
        End Property

        ''' <summary>
        ''' Builds a new list on every call, with Input1 at index 0 and Input40 at index 39.
        ''' Replacing an entry in the list leaves the field unchanged; SetInputByNumber is needed
        ''' for that.
        ''' </summary>
        Public Function GetInputArray() As List(Of clstalraTec_DistributorInfoInput)
            Dim tmpList As New List(Of clstalraTec_DistributorInfoInput)

            tmpList.Add(Me.Input1)
            tmpList.Add(Me.Input2)
            tmpList.Add(Me.Input3)
            tmpList.Add(Me.Input4)
            tmpList.Add(Me.Input5)
            tmpList.Add(Me.Input6)
            tmpList.Add(Me.Input7)
            tmpList.Add(Me.Input8)
            tmpList.Add(Me.Input9)
            tmpList.Add(Me.Input10)
            tmpList.Add(Me.Input11)
            tmpList.Add(Me.Input12)
            tmpList.Add(Me.Input13)
            tmpList.Add(Me.Input14)
            tmpList.Add(Me.Input15)
            tmpList.Add(Me.Input16)
            tmpList.Add(Me.Input17)
            tmpList.Add(Me.Input18)
            tmpList.Add(Me.Input19)
            tmpList.Add(Me.Input20)
            tmpList.Add(Me.Input21)
            tmpList.Add(Me.Input22)
            tmpList.Add(Me.Input23)
            tmpList.Add(Me.Input24)
            tmpList.Add(Me.Input25)
            tmpList.Add(Me.Input26)
            tmpList.Add(Me.Input27)
            tmpList.Add(Me.Input28)
            tmpList.Add(Me.Input29)
            tmpList.Add(Me.Input30)
            tmpList.Add(Me.Input31)
            tmpList.Add(Me.Input32)
            tmpList.Add(Me.Input33)
            tmpList.Add(Me.Input34)
            tmpList.Add(Me.Input35)
            tmpList.Add(Me.Input36)
            tmpList.Add(Me.Input37)
            tmpList.Add(Me.Input38)
            tmpList.Add(Me.Input39)
            tmpList.Add(Me.Input40)

            Return tmpList
        End Function

        ''' <summary>
        ''' Number is 1-based. For any value outside 1 to 40, such as 0 or 41, the result is
        ''' Nothing, so callers that loop must stay within MaxStepCounter.
        ''' </summary>
        Public Function GetInputByNumber(ByVal Number As Integer) As clstalraTec_DistributorInfoInput
            Select Case Number
                Case 1
                    Return Me.Input1
                Case 2
                    Return Me.Input2
                Case 3
                    Return Me.Input3
                Case 4
                    Return Me.Input4
                Case 5
                    Return Me.Input5
                Case 6
                    Return Me.Input6
                Case 7
                    Return Me.Input7
                Case 8
                    Return Me.Input8
                Case 9
                    Return Me.Input9
                Case 10
                    Return Me.Input10
                Case 11
                    Return Me.Input11
                Case 12
                    Return Me.Input12
                Case 13
                    Return Me.Input13
                Case 14
                    Return Me.Input14
                Case 15
                    Return Me.Input15
                Case 16
                    Return Me.Input16
                Case 17
                    Return Me.Input17
                Case 18
                    Return Me.Input18
                Case 19
                    Return Me.Input19
                Case 20
                    Return Me.Input20
                Case 21
                    Return Me.Input21
                Case 22
                    Return Me.Input22
                Case 23
                    Return Me.Input23
                Case 24
                    Return Me.Input24
                Case 25
                    Return Me.Input25
                Case 26
                    Return Me.Input26
                Case 27
                    Return Me.Input27
                Case 28
                    Return Me.Input28
                Case 29
                    Return Me.Input29
                Case 30
                    Return Me.Input30
                Case 31
                    Return Me.Input31
                Case 32
                    Return Me.Input32
                Case 33
                    Return Me.Input33
                Case 34
                    Return Me.Input34
                Case 35
                    Return Me.Input35
                Case 36
                    Return Me.Input36
                Case 37
                    Return Me.Input37
                Case 38
                    Return Me.Input38
                Case 39
                    Return Me.Input39
                Case 40
                    Return Me.Input40
                Case Else
                    ' A bad number halts in the debugger when one is attached; without one,
                    ' execution goes straight on to return Nothing.
                    If Debugger.IsAttached Then Stop
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' Overwrites the field itself, so a slot can also be set to Nothing. A number outside 1 to
        ''' 40 changes nothing.
        ''' </summary>
        Public Sub SetInputByNumber(ByVal Number As Integer, ByVal Value As clstalraTec_DistributorInfoInput)
            'only needed for CS Update...
            Select Case Number
                Case 1
                    Me.Input1 = Value
                Case 2
                    Me.Input2 = Value
                Case 3
                    Me.Input3 = Value
                Case 4
                    Me.Input4 = Value
                Case 5
                    Me.Input5 = Value
                Case 6
                    Me.Input6 = Value
                Case 7
                    Me.Input7 = Value
                Case 8
                    Me.Input8 = Value
                Case 9
                    Me.Input9 = Value
                Case 10
                    Me.Input10 = Value
                Case 11
                    Me.Input11 = Value
                Case 12
                    Me.Input12 = Value
                Case 13
                    Me.Input13 = Value
                Case 14
                    Me.Input14 = Value
                Case 15
                    Me.Input15 = Value
                Case 16
                    Me.Input16 = Value
                Case 17
                    Me.Input17 = Value
                Case 18
                    Me.Input18 = Value
                Case 19
                    Me.Input19 = Value
                Case 20
                    Me.Input20 = Value
                Case 21
                    Me.Input21 = Value
                Case 22
                    Me.Input22 = Value
                Case 23
                    Me.Input23 = Value
                Case 24
                    Me.Input24 = Value
                Case 25
                    Me.Input25 = Value
                Case 26
                    Me.Input26 = Value
                Case 27
                    Me.Input27 = Value
                Case 28
                    Me.Input28 = Value
                Case 29
                    Me.Input29 = Value
                Case 30
                    Me.Input30 = Value
                Case 31
                    Me.Input31 = Value
                Case 32
                    Me.Input32 = Value
                Case 33
                    Me.Input33 = Value
                Case 34
                    Me.Input34 = Value
                Case 35
                    Me.Input35 = Value
                Case 36
                    Me.Input36 = Value
                Case 37
                    Me.Input37 = Value
                Case 38
                    Me.Input38 = Value
                Case 39
                    Me.Input39 = Value
                Case 40
                    Me.Input40 = Value
                Case Else
                    ' No exception is thrown, so a bad number here is silent at run time unless a
                    ' debugger is attached.
                    If Debugger.IsAttached Then Stop
            End Select
        End Sub

        ''' <summary>
        ''' Deep copy: every nested object is cloned, not shared, so editing the clone's inputs or
        ''' lookups leaves the original alone. All nested fields except clsSaveInfo must be
        ''' non-null, or the Clone call on them throws.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpClone As New clstalraTec_DistributorInfo

            tmpClone.IdKey = Me.IdKey
            tmpClone.MainIdKey = Me.MainIdKey
            ' CType is needed because each nested Clone returns Object.
            tmpClone.clsMain_Association = CType(Me.clsMain_Association.Clone, clsMain)
            tmpClone.clsEventType = CType(Me.clsEventType.Clone, clsEventType)
            tmpClone.clsDispatch = CType(Me.clsDispatch.Clone, clsDispatch)

            tmpClone.active = Me.active
            tmpClone.memActive = Me.memActive
            tmpClone.MailActive = Me.MailActive
            tmpClone.clsDate_MailActiveFrom = CType(Me.clsDate_MailActiveFrom.Clone, clsCSDate)
            tmpClone.clsDate_MailActiveTo = CType(Me.clsDate_MailActiveTo.Clone, clsCSDate)
            tmpClone.MailAddress = Me.MailAddress

            ' The clone gets fresh copies of every input slot, not references to this instance's
            ' slots.
            tmpClone.Input1 = CType(Me.Input1.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input2 = CType(Me.Input2.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input3 = CType(Me.Input3.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input4 = CType(Me.Input4.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input5 = CType(Me.Input5.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input6 = CType(Me.Input6.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input7 = CType(Me.Input7.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input8 = CType(Me.Input8.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input9 = CType(Me.Input9.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input10 = CType(Me.Input10.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input11 = CType(Me.Input11.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input12 = CType(Me.Input12.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input13 = CType(Me.Input13.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input14 = CType(Me.Input14.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input15 = CType(Me.Input15.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input16 = CType(Me.Input16.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input17 = CType(Me.Input17.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input18 = CType(Me.Input18.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input19 = CType(Me.Input19.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input20 = CType(Me.Input20.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input21 = CType(Me.Input21.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input22 = CType(Me.Input22.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input23 = CType(Me.Input23.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input24 = CType(Me.Input24.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input25 = CType(Me.Input25.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input26 = CType(Me.Input26.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input27 = CType(Me.Input27.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input28 = CType(Me.Input28.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input29 = CType(Me.Input29.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input30 = CType(Me.Input30.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input31 = CType(Me.Input31.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input32 = CType(Me.Input32.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input33 = CType(Me.Input33.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input34 = CType(Me.Input34.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input35 = CType(Me.Input35.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input36 = CType(Me.Input36.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input37 = CType(Me.Input37.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input38 = CType(Me.Input38.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input39 = CType(Me.Input39.Clone, clstalraTec_DistributorInfoInput)
            tmpClone.Input40 = CType(Me.Input40.Clone, clstalraTec_DistributorInfoInput)

            ' Only clsSaveInfo is null-checked; a missing save info stays Nothing in the clone.
            tmpClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return tmpClone
        End Function


        ''' <summary>
        ''' Returns the select list for this table under the given alias. The prefix is followed
        ''' directly by a dot, so prefix M gives M.HptLfZMore_IdKey AS [M.HptLfZMore_IdKey]. Every
        ''' entry, the last one too, ends with a comma and space, so more fragments can be appended.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim tmpSqlFieldsString As New Text.StringBuilder(tmpPrefixNoPoint & ".HptLfZMore_IdKey AS [" & tmpPrefixNoPoint & ".HptLfZMore_IdKey], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_HptIdKey AS [" & tmpPrefixNoPoint & ".HptLfZMore_HptIdKey], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_EArtIdKey AS [" & tmpPrefixNoPoint & ".HptLfZMore_EArtIdKey], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_HptIdKeyVb AS [" & tmpPrefixNoPoint & ".HptLfZMore_HptIdKeyVb], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_VsArtIdKey AS [" & tmpPrefixNoPoint & ".HptLfZMore_VsArtIdKey], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_Aktiv AS [" & tmpPrefixNoPoint & ".HptLfZMore_Aktiv], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Aktiv AS [" & tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Aktiv], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Aktiv_Von AS [" & tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Aktiv_Von], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Aktiv_Bis AS [" & tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Aktiv_Bis], " &
                                                             tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Adresse AS [" & tmpPrefixNoPoint & ".HptLfZMore_MailVersand_Adresse], ")
            ' Adds eight columns per step for steps 1 to 40, which together with the ten fixed
            ' columns gives 330 columns.
            For i As Integer = 1 To MaxStepCounter
                ' Column names carry two-digit step numbers: step 3 becomes 03 and step 40 stays
                ' 40. Without padding, the generated names would not match the numbered columns.
                Dim tmp_IdString As String = i.ToString.PadLeft(2, "0"c)
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_BezeichnungCheckBox" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_BezeichnungCheckBox" & tmp_IdString & "], ")
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_KontrollArt" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_KontrollArt" & tmp_IdString & "], ")
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_KontrollWerteBereichArt" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_KontrollWerteBereichArt" & tmp_IdString & "], ")
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_KontrollWerteBereichStart" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_KontrollWerteBereichStart" & tmp_IdString & "], ")
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_KontrollWerteBereichEnde" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_KontrollWerteBereichEnde" & tmp_IdString & "], ")
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_KontrollEingabezwang" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_KontrollEingabezwang" & tmp_IdString & "], ")
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_KontrollDropdownEintrag" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_KontrollDropdownEintrag" & tmp_IdString & "], ")
                ' This column adds an underscore before the step number, unlike the seven before
                ' it, so its name ends in _03 rather than 03.
                tmpSqlFieldsString.Append(tmpPrefixNoPoint & ".HptLfZMore_MORE_KatGrp_Gruppe_" & tmp_IdString & " AS [" & tmpPrefixNoPoint & ".HptLfZMore_MORE_KatGrp_Gruppe_" & tmp_IdString & "], ")
            Next

            Return tmpSqlFieldsString.ToString
        End Function

        ''' <summary>
        ''' Full select list for one record: its own columns, then the association under HptVb, the
        ''' event type under EArt, the dispatch under VsArt, then the dependency rows. These aliases
        ''' are the ones getSqlBlockJoinString creates.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpSqlFieldsString As New Text.StringBuilder(getSqlFieldsString(tmpPrefixNoPoint) &
                                                             clsMain.getSqlFieldsString("HptVb") &
                                                             clsEventType.getSqlFieldsString("EArt") &
                                                             clsDispatch.getSqlFieldsString("VsArt"))

            ' Starts at 2, so dependency columns come from aliases HptLfZAbMore2 to
            ' HptLfZAbMore40, 39 aliases, and step 1 gets none. This range must match the join
            ' loop in getSqlBlockJoinString.
            For i As Integer = 2 To clstalraTec_DistributorInfo.MaxStepCounter
                tmpSqlFieldsString.Append(clstalraTec_DistributorInfoDependency.getSqlFieldsString("HptLfZAbMore" & i))
            Next

            ' Save-info columns use the record's own prefix, because they sit on the same table
            ' row rather than on a joined table.
            If getSaveInfo Then
                tmpSqlFieldsString.Append(clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint))
            End If

            Return tmpSqlFieldsString.ToString
        End Function

        ''' <summary>
        ''' tmpSourceIdField is the outer column matched against HptLfZMore_HptIdKey. Because of the
        ''' LEFT JOIN and the LoeschDat IS NULL test, an outer row with no live record still
        ''' appears, with null columns.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            ' The LoeschDat test sits in the ON clause, not in WHERE, so rows with LoeschDat set
            ' are ignored without dropping the outer row.
            Return "LEFT JOIN C_HauptLieferantZusatzMORE AS " & tmpPrefixNoPoint &
                    " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptLfZMore_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " &
                    getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function

        ''' <summary>
        ''' Emits the joins for every alias that getSqlBlockFieldsString reads, except the record
        ''' table itself, which getSqlBlockCompleteJoinString adds in front.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' The nested lookups are joined with every optional flag set to False, so they bring
            ' in no further sub-joins or save info of their own.
            Dim tmpSqlTableJoinString As New Text.StringBuilder(clsMain.getSqlBlockCompleteJoinString("HptVb", tmpPrefixNoPoint & ".HptLfZMore_HptIdKeyVb", enumAddressIdentifier.None, False, False, False, False, False, False, False) &
                                                                clsEventType.getSqlBlockCompleteJoinString("EArt", tmpPrefixNoPoint & ".HptLfZMore_EArtIdKey", False) &
                                                                clsDispatch.getSqlBlockCompleteJoinString("VsArt", tmpPrefixNoPoint & ".HptLfZMore_VsArtIdKey", False))

            ' Adds one join for each step from 2 to 40. Each has its own alias, so steps 2 and 3
            ' end up in separate columns of the same result row.
            For i As Integer = 2 To clstalraTec_DistributorInfo.MaxStepCounter
                ' Every dependency alias joins on this record's HptLfZMore_IdKey and is narrowed
                ' by its step number. For i = 5, alias HptLfZAbMore5 matches only rows whose
                ' HptLfZAbMore_IndexEigen is 5.
                tmpSqlTableJoinString.Append(clstalraTec_DistributorInfoDependency.getSqlBlockCompleteJoinString("HptLfZAbMore" & i, tmpPrefixNoPoint & ".HptLfZMore_IdKey", i, False))
            Next

            If getSaveInfo Then
                ' Resolves the two user ids from the save info by joining A_Haupt twice. With
                ' prefix M the aliases are MNeu and MAe, so the prefix must leave those names free
                ' in the query.
                tmpSqlTableJoinString.Append("LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                             "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ")
            End If

            Return tmpSqlTableJoinString.ToString
        End Function

        ''' <summary>
        ''' Typed As Object but always returns a string; it is the same table name that
        ''' getSqlBlockCompleteJoinString joins.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_HauptLieferantZusatzMORE"
            End Get
        End Property

        ''' <summary>
        ''' Names the column that the IdKey field is read from in getSqlFieldsString, and that the
        ''' dependency joins match against.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HptLfZMore_IdKey"
            End Get
        End Property
    End Class

    Partial Public Class clstalraTec_DistributorInfoDependency
        Implements ICloneable

        ''' <summary>
        ''' A dependency row links to its owning record by the owner's HptLfZMore_IdKey, which the
        ''' join in getSqlBlockJoinString uses.
        ''' </summary>
        Public IdKey As Long
        Public MoreIdKey As Long
        ''' <summary>
        ''' Both index fields start at 0, below the range of step numbers (2 to 40) that the
        ''' dependency joins use.
        ''' </summary>
        Public IndexOwn As Integer = 0
        Public IndexForeign As Integer = 0
        ''' <summary>
        ''' Starts at None, which EqualOperatorString turns into an empty string.
        ''' </summary>
        Public EqualOperator As enumEqualOperator = enumEqualOperator.None
        Public value As String = ""

        ''' <summary>
        ''' Nothing by default, as in the owning record; Clone and getSqlBlockFieldsString treat it
        ''' as optional.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo


        ''' <summary>
        ''' Turns the operator into SQL comparison syntax, for example GreaterEqual into &gt;= and
        ''' NotEqual into &lt;&gt;.
        ''' </summary>
        Public ReadOnly Property EqualOperatorString As String
            Get
                Select Case Me.EqualOperator
                    Case enumEqualOperator.Equal
                        Return "="
                    Case enumEqualOperator.NotEqual
                        Return "<>"
                    Case enumEqualOperator.Greater
                        Return ">"
                    Case enumEqualOperator.GreaterEqual
                        Return ">="
                    Case enumEqualOperator.Lower
                        Return "<"
                    Case enumEqualOperator.LowerEqual
                        Return "<="
                    ' None and any unlisted value give an empty string, so callers that build text
                    ' from it must handle a missing operator.
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Copies every field. Only clsSaveInfo is a nested object, and it is cloned rather than
        ''' shared when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clstalraTec_DistributorInfoDependency

            tmpClone.IdKey = Me.IdKey
            tmpClone.MoreIdKey = Me.MoreIdKey
            tmpClone.IndexOwn = Me.IndexOwn
            tmpClone.IndexForeign = Me.IndexForeign
            tmpClone.EqualOperator = Me.EqualOperator
            tmpClone.value = Me.value

            tmpClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return tmpClone
        End Function

        ''' <summary>
        ''' Select list for one dependency alias, in the same alias-qualified, comma-terminated form
        ''' as the owning class, so the owner can append it directly.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Return tmpPrefixNoPoint & ".HptLfZAbMore_IdKey AS [" & tmpPrefixNoPoint & ".HptLfZAbMore_IdKey], " & _
                   tmpPrefixNoPoint & ".HptLfZAbMore_HptLfZMoreIdKey AS [" & tmpPrefixNoPoint & ".HptLfZAbMore_HptLfZMoreIdKey], " & _
                   tmpPrefixNoPoint & ".HptLfZAbMore_IndexEigen AS [" & tmpPrefixNoPoint & ".HptLfZAbMore_IndexEigen], " & _
                   tmpPrefixNoPoint & ".HptLfZAbMore_IndexFremd AS [" & tmpPrefixNoPoint & ".HptLfZAbMore_IndexFremd], " & _
                   tmpPrefixNoPoint & ".HptLfZAbMore_Wert AS [" & tmpPrefixNoPoint & ".HptLfZAbMore_Wert], " & _
                   tmpPrefixNoPoint & ".HptLfZAbMore_Vergleich AS [" & tmpPrefixNoPoint & ".HptLfZAbMore_Vergleich], "
        End Function

        ''' <summary>
        ''' Save-info columns are added only on request and use the same alias as the dependency
        ''' columns.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Index is the step number. It is compared with HptLfZAbMore_IndexEigen, so each alias
        ''' matches at most the dependency rows for that one step.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal Index As Integer, ByVal getSaveInfo As Boolean) As String
            ' The integer Index is converted to text and placed straight into the ON clause; the
            ' call then adds the joins from getSqlBlockJoinString for the same alias and flag.
            Return "LEFT JOIN C_HauptLieferantZusatzAbhaengigMORE AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptLfZAbMore_HptLfZMoreIdKey AND " & tmpPrefixNoPoint & ".HptLfZAbMore_IndexEigen = " & Index & " AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " &
                   getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function
    End Class

#End Region


End Class
