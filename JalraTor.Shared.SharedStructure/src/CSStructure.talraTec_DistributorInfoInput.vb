' Builds SQL join text and holds data classes for extra input fields and sale definitions.
' clsMainHelpForSaleMore joins the department, assortment and product-type lookups onto ten
' numbered key columns each, behind an alias the caller supplies. It can also add joins for the
' user rows that created and last changed a record. clsMainHelpForSaleMoreDefinition and
' clstalraTec_DistributorInfoInput are field holders with Clone methods that copy their nested
' objects, so a copy can be edited without touching the original. clstalraTec_DistributorInfoInput
' stores range bounds as text, reads and writes them as integers (letters A–Z as 1–26 or numeric
' text), and checks that the range runs upward.
Partial Public Class CSStructure

    Partial Public Class clsMainHelpForSaleMore
        ''' <summary>
        ''' Concatenates thirty fragments, ten for each of clsDepartment, clsAssortment and
        ''' clsProductType, in that order and with no separator. Each fragment gets a fixed alias
        ''' (Abt1..Abt10, Sor1..Sor10, WareArt1..WareArt10) and a column qualified by the caller's
        ''' alias. tmpPrefixNoPoint must be the bare alias, because the dot is added here: "M"
        ''' yields "M.HptKdSubVkhMore_AbtIdKey1". Because the aliases are fixed, the surrounding
        ''' query must not already use any of these thirty names. It also cannot include this block
        ''' twice.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            ' When getSaveInfo is True, two LEFT JOINs to A_Haupt are appended, aliased as the
            ' prefix plus "Neu" and plus "Ae" (for "M", "MNeu" and "MAe"). They match
            ' NeuHptUserIdKey and AeHptUserIdKey, and each joined row must have a NULL LoeschDat.
            ' Each joined string ends with a space, so more clauses can follow directly. When
            ' False, an empty string is appended and the result is only the thirty lookup
            ' fragments.
            Return CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt1", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey1", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt2", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey2", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt3", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey3", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt4", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey4", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt5", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey5", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt6", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey6", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt7", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey7", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt8", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey8", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt9", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey9", False) &
                CSStructure.clsDepartment.getSqlBlockCompleteJoinString("Abt10", tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey10", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor1", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey1", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor2", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey2", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor3", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey3", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor4", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey4", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor5", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey5", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor6", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey6", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor7", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey7", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor8", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey8", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor9", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey9", False) &
                CSStructure.clsAssortment.getSqlBlockCompleteJoinString("Sor10", tmpPrefixNoPoint & ".HptKdSubVkhMore_SorIdKey10", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt1", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey1", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt2", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey2", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt3", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey3", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt4", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey4", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt5", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey5", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt6", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey6", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt7", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey7", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt8", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey8", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt9", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey9", False) &
                CSStructure.clsProductType.getSqlBlockCompleteJoinString("WareArt10", tmpPrefixNoPoint & ".HptKdSubVkhMore_WareArtIdKey10", False) &
                If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                       "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")
        End Function

        ''' <summary>
        ''' Has no As clause, so the property is typed Object and returns the fixed table name.
        ''' Unlike getSqlBlockJoinString it is an instance member, so callers need an object of this
        ''' class to read it.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "D_HauptKundeSubVkhSubMore"
            End Get
        End Property

        ''' <summary>
        ''' Object-typed like dbTableName. Returns the fixed key column name, which shares the
        ''' HptKdSubVkhMore_ prefix with the key columns joined in getSqlBlockJoinString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptKdSubVkhMore_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds one definition: its count and size, the chosen department, product type and assortment
    ''' objects, text fields, two area flags and an optional picture. Clone is a plain public
    ''' function here, not an ICloneable implementation, so it is reached only through this class
    ''' type.
    ''' </summary>
    Public Class clsMainHelpForSaleMoreDefinition
        Public Count As Decimal = 0
        Public Width As Decimal = 0
        Public Height As Decimal = 0
        Public clsDepartment As New clsDepartment
        Public clsProductType As New clsProductType
        ''' <summary>
        ''' Has no initializer, so it is Nothing until assigned, whereas Info starts as an empty
        ''' string. The same holds for Assortment.
        ''' </summary>
        Public Type As String
        Public clsAssortment As New clsAssortment
        Public Assortment As String
        Public Info As String = ""
        Public AreaConnected As Boolean = False
        Public AreaActive As Boolean = False
        ''' <summary>
        ''' Clone copies only the reference to this array, so the original and the copy share the
        ''' same bytes.
        ''' </summary>
        Public Picture As Byte()

        ''' <summary>
        ''' MemberwiseClone copies the numbers, flags and string references. Strings cannot be
        ''' changed in place, so sharing them between copies is harmless. The three nested objects
        ''' are then replaced with their own clones, so changing the copy's department, product type
        ''' or assortment leaves the original's objects as they were.
        ''' </summary>
        Public Function Clone() As Object
            Dim tmp As clsMainHelpForSaleMoreDefinition = DirectCast(MemberwiseClone(), clsMainHelpForSaleMoreDefinition)
            tmp.clsDepartment = DirectCast(clsDepartment.Clone, clsDepartment)
            tmp.clsProductType = DirectCast(clsProductType.Clone, clsProductType)
            tmp.clsAssortment = DirectCast(clsAssortment.Clone, clsAssortment)
            Return tmp
        End Function
    End Class

    ''' <summary>
    ''' Describes one extra input field. It holds its label text, whether an entry is forced, which
    ''' control and range type it uses, its range bounds and dropdown text, a group number and a
    ''' dependency object.
    ''' </summary>
    Public Class clstalraTec_DistributorInfoInput
        Implements System.ICloneable

        Public Description As String = ""
        Public EntryForced As Boolean = False
        Public enumMOREControlType As CSStructure.enumMOREControlType = CSStructure.enumMOREControlType.Textbox
        Public enumMORERangeType As CSStructure.enumMORERangeType = CSStructure.enumMORERangeType.Numeric
        ''' <summary>
        ''' RangeFrom and RangeTo are kept as text so one pair of fields can hold either a letter or
        ''' a number, depending on enumMORERangeType. The intRange properties read the same text
        ''' differently for each range type. If the range type changes after bounds are stored, a
        ''' numeric "5" reads back as 0 under Alphanumeric, and a letter "E" reads back as 0 under
        ''' Numeric.
        ''' </summary>
        Public RangeFrom As String = ""
        Public RangeTo As String = ""
        Public DropdownEntry As String = ""
        Public MoreCategoryGroup As Integer = -1

        ''' <summary>
        ''' Each instance starts with its own new dependency object. Clone gives the copy a cloned
        ''' one rather than the same object.
        ''' </summary>
        Public clsDependency As New CSStructure.clstalraTec_DistributorInfoDependency

        ''' <summary>
        ''' A blank or whitespace-only Description passes at once, and so does a Textbox control,
        ''' whatever the bounds. Any other control type needs a strictly rising range, so equal
        ''' bounds fail. Under Alphanumeric, "C" to "A" gives 3 &lt; 1, which fails. Under Numeric,
        ''' "5" to "5" fails. Text that cannot be converted counts as 0, so an empty lower bound
        ''' with "B" gives 0 &lt; 2 and passes.
        ''' </summary>
        Public ReadOnly Property isRangeOK As Boolean
            Get
                If Me.Description.Trim.Length = 0 Then
                    Return True
                ElseIf Me.enumMOREControlType = CSStructure.enumMOREControlType.Textbox Then
                    Return True
                Else
                    ' Compares the converted integers, not the stored text, so "10" and "9" under
                    ' Numeric compare as 10 and 9 rather than character by character.
                    If Me.intRangeFrom < Me.intRangeTo Then Return True Else Return False
                End If
            End Get
        End Property

        ''' <summary>
        ''' Under Alphanumeric, the stored text is matched against the single letters A to Z and
        ''' mapped to 1 to 26. Under any other range type it is read as a number. Assigning then
        ''' reading returns the same value only for 1–26 under Alphanumeric. Assigning 3 stores "C",
        ''' which reads back as 3.
        ''' </summary>
        Public Property intRangeFrom As Integer
            Get
                If Me.enumMORERangeType = CSStructure.enumMORERangeType.Alphanumeric Then
                    Select Case Me.RangeFrom
                        Case "A"
                            Return 1
                        Case "B"
                            Return 2
                        Case "C"
                            Return 3
                        Case "D"
                            Return 4
                        Case "E"
                            Return 5
                        Case "F"
                            Return 6
                        Case "G"
                            Return 7
                        Case "H"
                            Return 8
                        Case "I"
                            Return 9
                        Case "J"
                            Return 10
                        Case "K"
                            Return 11
                        Case "L"
                            Return 12
                        Case "M"
                            Return 13
                        Case "N"
                            Return 14
                        Case "O"
                            Return 15
                        Case "P"
                            Return 16
                        Case "Q"
                            Return 17
                        Case "R"
                            Return 18
                        Case "S"
                            Return 19
                        Case "T"
                            Return 20
                        Case "U"
                            Return 21
                        Case "V"
                            Return 22
                        Case "W"
                            Return 23
                        Case "X"
                            Return 24
                        Case "Y"
                            Return 25
                        Case "Z"
                            Return 26
                        ' Any text that matches none of the listed letters, including an empty
                        ' string, reads as 0. Because 0 is below every letter's value, it counts
                        ' as the lowest bound in isRangeOK.
                        Case Else
                            Return 0
                    End Select
                Else
                    ' CInt rounds half to even, so "2.5" gives 2 and "3.5" gives 4. Numeric text
                    ' outside the Integer range throws OverflowException instead of falling back to
                    ' 0.
                    If IsNumeric(Me.RangeFrom) = True Then
                        ' Non-numeric text, including the empty default, skips this conversion and
                        ' reads as 0.
                        Return CInt(Me.RangeFrom)
                    Else
                        Return 0
                    End If
                End If
            End Get
            Set(value As Integer)
                ' Only 1 to 26 have a case and there is no Case Else. Assigning 0, a negative
                ' number or 27 leaves RangeFrom holding its previous text, so a later read still
                ' returns the old letter's value.
                If Me.enumMORERangeType = CSStructure.enumMORERangeType.Alphanumeric Then
                    Select Case value
                        Case 1
                            Me.RangeFrom = "A"
                        Case 2
                            Me.RangeFrom = "B"
                        Case 3
                            Me.RangeFrom = "C"
                        Case 4
                            Me.RangeFrom = "D"
                        Case 5
                            Me.RangeFrom = "E"
                        Case 6
                            Me.RangeFrom = "F"
                        Case 7
                            Me.RangeFrom = "G"
                        Case 8
                            Me.RangeFrom = "H"
                        Case 9
                            Me.RangeFrom = "I"
                        Case 10
                            Me.RangeFrom = "J"
                        Case 11
                            Me.RangeFrom = "K"
                        Case 12
                            Me.RangeFrom = "L"
                        Case 13
                            Me.RangeFrom = "M"
                        Case 14
                            Me.RangeFrom = "N"
                        Case 15
                            Me.RangeFrom = "O"
                        Case 16
                            Me.RangeFrom = "P"
                        Case 17
                            Me.RangeFrom = "Q"
                        Case 18
                            Me.RangeFrom = "R"
                        Case 19
                            Me.RangeFrom = "S"
                        Case 20
                            Me.RangeFrom = "T"
                        Case 21
                            Me.RangeFrom = "U"
                        Case 22
                            Me.RangeFrom = "V"
                        Case 23
                            Me.RangeFrom = "W"
                        Case 24
                            Me.RangeFrom = "X"
                        Case 25
                            Me.RangeFrom = "Y"
                        Case 26
                            Me.RangeFrom = "Z"
                    End Select
                Else
                    ' The Integer is stored as its decimal text, for example 5 becomes "5". The
                    ' Numeric getter can read it back.
                    Me.RangeFrom = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Works on RangeTo exactly as intRangeFrom works on RangeFrom: the letters A to Z map to 1
        ''' to 26 under Alphanumeric, and other range types read the text as a number.
        ''' </summary>
        Public Property intRangeTo As Integer
            Get
                If Me.enumMORERangeType = CSStructure.enumMORERangeType.Alphanumeric Then
                    Select Case Me.RangeTo
                        Case "A"
                            Return 1
                        Case "B"
                            Return 2
                        Case "C"
                            Return 3
                        Case "D"
                            Return 4
                        Case "E"
                            Return 5
                        Case "F"
                            Return 6
                        Case "G"
                            Return 7
                        Case "H"
                            Return 8
                        Case "I"
                            Return 9
                        Case "J"
                            Return 10
                        Case "K"
                            Return 11
                        Case "L"
                            Return 12
                        Case "M"
                            Return 13
                        Case "N"
                            Return 14
                        Case "O"
                            Return 15
                        Case "P"
                            Return 16
                        Case "Q"
                            Return 17
                        Case "R"
                            Return 18
                        Case "S"
                            Return 19
                        Case "T"
                            Return 20
                        Case "U"
                            Return 21
                        Case "V"
                            Return 22
                        Case "W"
                            Return 23
                        Case "X"
                            Return 24
                        Case "Y"
                            Return 25
                        Case "Z"
                            Return 26
                        Case Else
                            ' As in intRangeFrom, unmatched or empty text reads as 0, so an empty
                            ' upper bound can never be greater than a lower bound and isRangeOK
                            ' fails it.
                            Return 0
                    End Select
                Else
                    ' Same rounding and overflow rules as the RangeFrom getter.
                    If IsNumeric(Me.RangeTo) = True Then
                        Return CInt(Me.RangeTo)
                    Else
                        Return 0
                    End If
                End If
            End Get
            Set(value As Integer)
                ' Has the same gap as the RangeFrom setter: values outside 1 to 26 leave the
                ' previous RangeTo text unchanged under Alphanumeric.
                If Me.enumMORERangeType = CSStructure.enumMORERangeType.Alphanumeric Then
                    Select Case value
                        Case 1
                            Me.RangeTo = "A"
                        Case 2
                            Me.RangeTo = "B"
                        Case 3
                            Me.RangeTo = "C"
                        Case 4
                            Me.RangeTo = "D"
                        Case 5
                            Me.RangeTo = "E"
                        Case 6
                            Me.RangeTo = "F"
                        Case 7
                            Me.RangeTo = "G"
                        Case 8
                            Me.RangeTo = "H"
                        Case 9
                            Me.RangeTo = "I"
                        Case 10
                            Me.RangeTo = "J"
                        Case 11
                            Me.RangeTo = "K"
                        Case 12
                            Me.RangeTo = "L"
                        Case 13
                            Me.RangeTo = "M"
                        Case 14
                            Me.RangeTo = "N"
                        Case 15
                            Me.RangeTo = "O"
                        Case 16
                            Me.RangeTo = "P"
                        Case 17
                            Me.RangeTo = "Q"
                        Case 18
                            Me.RangeTo = "R"
                        Case 19
                            Me.RangeTo = "S"
                        Case 20
                            Me.RangeTo = "T"
                        Case 21
                            Me.RangeTo = "U"
                        Case 22
                            Me.RangeTo = "V"
                        Case 23
                            Me.RangeTo = "W"
                        Case 24
                            Me.RangeTo = "X"
                        Case 25
                            Me.RangeTo = "Y"
                        Case 26
                            Me.RangeTo = "Z"
                    End Select
                Else
                    ' The implicit conversion writes the integer as text, for example -3 becomes
                    ' "-3". The Numeric getter reads that back as -3.
                    Me.RangeTo = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Builds a fresh instance and copies each field directly, not through intRangeFrom or
        ''' intRangeTo. That keeps the bound text exactly as stored, even when it would not convert
        ''' to a number or letter.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clstalraTec_DistributorInfoInput

            tmpClone.Description = Me.Description
            tmpClone.EntryForced = Me.EntryForced
            tmpClone.enumMOREControlType = Me.enumMOREControlType
            tmpClone.enumMORERangeType = Me.enumMORERangeType
            tmpClone.RangeFrom = Me.RangeFrom
            tmpClone.RangeTo = Me.RangeTo
            tmpClone.DropdownEntry = Me.DropdownEntry
            tmpClone.MoreCategoryGroup = Me.MoreCategoryGroup
            ' The dependency is cloned through its own Clone, so edits to the copy's dependency do
            ' not reach the original. The cast assumes that Clone returns this same dependency
            ' type.
            tmpClone.clsDependency = CType(Me.clsDependency.Clone, CSStructure.clstalraTec_DistributorInfoDependency)

            Return tmpClone
        End Function

    End Class

    Partial Public Class clsHelp_MoreProtocolPrioritaet
        Implements CSStructure.iMoreProtocolPrioritaet

        ''' <summary>
        ''' Has an empty parameterless constructor. Every property keeps its default until it is
        ''' set.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Auto-implemented and nullable, so it stays Nothing until a value is assigned. It fills
        ''' the EventType_IdKey member of iMoreProtocolPrioritaet.
        ''' </summary>
        Public Property EventType_IdKey As System.Nullable(Of Long) Implements CSStructure.iMoreProtocolPrioritaet.EventType_IdKey

    End Class
End Class
