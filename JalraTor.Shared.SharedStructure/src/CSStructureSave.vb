' Builds SQL text for reading customer special-condition rows from C_HauptKundeSonderkonditionen,
' and declares plain property holders for temporary agreement customer data and its filter. The
' field builders produce aliased column lists, and the join builders produce the LEFT JOINs that
' make those aliases resolvable, so a query needs both with the same prefix and the same
' getSaveInfo value. getSqlBlockFieldsString and getSqlBlockJoinString pull in the main record
' under the fixed alias "Hpt" and the article under the fixed alias "Art", next to the
' caller-chosen prefix for the condition table. All builders are Shared string functions with no
' state between calls. Each field fragment ends in ", ", so the caller appends more columns or
' trims the tail before FROM.
Partial Public Class CSStructure

#Region "Structure - Main"

    Partial Public Class clsMainCustomerSpecialCondition
        Implements System.ICloneable

#Region "GetSqlFieldsString"

        ''' <summary>
        ''' Each column is aliased as the bracketed text "prefix.column", so columns from several
        ''' joined tables stay distinct in the result set. For example, prefix "Sk" yields
        ''' "Sk.HptKdSonder_IdKey AS [Sk.HptKdSonder_IdKey], ". The prefix is concatenated as is, so
        ''' it must be a valid SQL alias and must equal the alias given to the condition table in
        ''' the join.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim sqlText As New System.Text.StringBuilder

            ' HptIdKey is the column that getSqlBlockCompleteJoinString matches against the source
            ' id, and ArtIdKey is the one that getSqlBlockJoinString uses to reach the article.
            sqlText.Append(prefix & ".HptKdSonder_IdKey AS [" & prefix & ".HptKdSonder_IdKey], ")
            sqlText.Append(prefix & ".HptKdSonder_HptIdKey AS [" & prefix & ".HptKdSonder_HptIdKey], ")
            sqlText.Append(prefix & ".HptKdSonder_ArtIdKey AS [" & prefix & ".HptKdSonder_ArtIdKey], ")

            sqlText.Append(prefix & ".HptKdSonder_KdArtBezeichnung1 AS [" & prefix & ".HptKdSonder_KdArtBezeichnung1], ")
            sqlText.Append(prefix & ".HptKdSonder_KdArtBezeichnung2 AS [" & prefix & ".HptKdSonder_KdArtBezeichnung2], ")
            sqlText.Append(prefix & ".HptKdSonder_KdArtBezeichnung3 AS [" & prefix & ".HptKdSonder_KdArtBezeichnung3], ")
            sqlText.Append(prefix & ".HptKdSonder_KdArtBezeichnung4 AS [" & prefix & ".HptKdSonder_KdArtBezeichnung4], ")
            sqlText.Append(prefix & ".HptKdSonder_KdArtBezeichnung5 AS [" & prefix & ".HptKdSonder_KdArtBezeichnung5], ")
            sqlText.Append(prefix & ".HptKdSonder_KdArtNr AS [" & prefix & ".HptKdSonder_KdArtNr], ")
            sqlText.Append(prefix & ".HptKdSonder_KdArtCode AS [" & prefix & ".HptKdSonder_KdArtCode], ")

            sqlText.Append(prefix & ".HptKdSonder_SonderArt AS [" & prefix & ".HptKdSonder_SonderArt], ")
            sqlText.Append(prefix & ".HptKdSonder_Wert AS [" & prefix & ".HptKdSonder_Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_PreisBrutto AS [" & prefix & ".HptKdSonder_PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_PreisBruttoEingabe AS [" & prefix & ".HptKdSonder_PreisBruttoEingabe], ")

            ' Staffel groups 1 to 10 each read the same five columns (Ab, Wert, PreisBrutto,
            ' BruttoEingabe, Ok). Any added group has to follow this naming pattern to line up
            ' with the table.
            sqlText.Append(prefix & ".HptKdSonder_Staffel1Ab AS [" & prefix & ".HptKdSonder_Staffel1Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel1Wert AS [" & prefix & ".HptKdSonder_Staffel1Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel1PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel1PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel1BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel1BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel1Ok AS [" & prefix & ".HptKdSonder_Staffel1Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel2Ab AS [" & prefix & ".HptKdSonder_Staffel2Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel2Wert AS [" & prefix & ".HptKdSonder_Staffel2Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel2PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel2PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel2BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel2BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel2Ok AS [" & prefix & ".HptKdSonder_Staffel2Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel3Ab AS [" & prefix & ".HptKdSonder_Staffel3Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel3Wert AS [" & prefix & ".HptKdSonder_Staffel3Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel3PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel3PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel3BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel3BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel3Ok AS [" & prefix & ".HptKdSonder_Staffel3Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel4Ab AS [" & prefix & ".HptKdSonder_Staffel4Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel4Wert AS [" & prefix & ".HptKdSonder_Staffel4Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel4PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel4PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel4BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel4BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel4Ok AS [" & prefix & ".HptKdSonder_Staffel4Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel5Ab AS [" & prefix & ".HptKdSonder_Staffel5Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel5Wert AS [" & prefix & ".HptKdSonder_Staffel5Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel5PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel5PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel5BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel5BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel5Ok AS [" & prefix & ".HptKdSonder_Staffel5Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel6Ab AS [" & prefix & ".HptKdSonder_Staffel6Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel6Wert AS [" & prefix & ".HptKdSonder_Staffel6Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel6PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel6PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel6BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel6BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel6Ok AS [" & prefix & ".HptKdSonder_Staffel6Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel7Ab AS [" & prefix & ".HptKdSonder_Staffel7Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel7Wert AS [" & prefix & ".HptKdSonder_Staffel7Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel7PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel7PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel7BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel7BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel7Ok AS [" & prefix & ".HptKdSonder_Staffel7Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel8Ab AS [" & prefix & ".HptKdSonder_Staffel8Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel8Wert AS [" & prefix & ".HptKdSonder_Staffel8Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel8PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel8PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel8BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel8BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel8Ok AS [" & prefix & ".HptKdSonder_Staffel8Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel9Ab AS [" & prefix & ".HptKdSonder_Staffel9Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel9Wert AS [" & prefix & ".HptKdSonder_Staffel9Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel9PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel9PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel9BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel9BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel9Ok AS [" & prefix & ".HptKdSonder_Staffel9Ok], ")

            sqlText.Append(prefix & ".HptKdSonder_Staffel10Ab AS [" & prefix & ".HptKdSonder_Staffel10Ab], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel10Wert AS [" & prefix & ".HptKdSonder_Staffel10Wert], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel10PreisBrutto AS [" & prefix & ".HptKdSonder_Staffel10PreisBrutto], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel10BruttoEingabe AS [" & prefix & ".HptKdSonder_Staffel10BruttoEingabe], ")
            sqlText.Append(prefix & ".HptKdSonder_Staffel10Ok AS [" & prefix & ".HptKdSonder_Staffel10Ok], ")

            ' AgProv, VtProv and Vt2Prov each read one base column plus ten Staffel variants,
            ' numbered like the Staffel groups above.
            sqlText.Append(prefix & ".HptKdSonder_AgProv AS [" & prefix & ".HptKdSonder_AgProv], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel1 AS [" & prefix & ".HptKdSonder_AgProvStaffel1], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel2 AS [" & prefix & ".HptKdSonder_AgProvStaffel2], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel3 AS [" & prefix & ".HptKdSonder_AgProvStaffel3], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel4 AS [" & prefix & ".HptKdSonder_AgProvStaffel4], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel5 AS [" & prefix & ".HptKdSonder_AgProvStaffel5], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel6 AS [" & prefix & ".HptKdSonder_AgProvStaffel6], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel7 AS [" & prefix & ".HptKdSonder_AgProvStaffel7], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel8 AS [" & prefix & ".HptKdSonder_AgProvStaffel8], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel9 AS [" & prefix & ".HptKdSonder_AgProvStaffel9], ")
            sqlText.Append(prefix & ".HptKdSonder_AgProvStaffel10 AS [" & prefix & ".HptKdSonder_AgProvStaffel10], ")

            sqlText.Append(prefix & ".HptKdSonder_VtProv AS [" & prefix & ".HptKdSonder_VtProv], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel1 AS [" & prefix & ".HptKdSonder_VtProvStaffel1], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel2 AS [" & prefix & ".HptKdSonder_VtProvStaffel2], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel3 AS [" & prefix & ".HptKdSonder_VtProvStaffel3], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel4 AS [" & prefix & ".HptKdSonder_VtProvStaffel4], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel5 AS [" & prefix & ".HptKdSonder_VtProvStaffel5], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel6 AS [" & prefix & ".HptKdSonder_VtProvStaffel6], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel7 AS [" & prefix & ".HptKdSonder_VtProvStaffel7], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel8 AS [" & prefix & ".HptKdSonder_VtProvStaffel8], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel9 AS [" & prefix & ".HptKdSonder_VtProvStaffel9], ")
            sqlText.Append(prefix & ".HptKdSonder_VtProvStaffel10 AS [" & prefix & ".HptKdSonder_VtProvStaffel10], ")

            sqlText.Append(prefix & ".HptKdSonder_Vt2Prov AS [" & prefix & ".HptKdSonder_Vt2Prov], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel1 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel1], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel2 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel2], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel3 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel3], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel4 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel4], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel5 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel5], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel6 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel6], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel7 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel7], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel8 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel8], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel9 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel9], ")
            sqlText.Append(prefix & ".HptKdSonder_Vt2ProvStaffel10 AS [" & prefix & ".HptKdSonder_Vt2ProvStaffel10], ")

            sqlText.Append(prefix & ".HptKdSonder_Info AS [" & prefix & ".HptKdSonder_Info], ")
            ' The last column also carries the trailing ", ", so the returned text is never a
            ' complete select list on its own.
            sqlText.Append(prefix & ".HptKdSonder_GueltigBis AS [" & prefix & ".HptKdSonder_GueltigBis], ")


            Return sqlText.ToString
        End Function

#End Region

#Region "GetSqlBlockFields"

        ''' <summary>
        ''' The prefix applies only to the condition columns and the save-info columns. Main and
        ''' article columns use the fixed prefixes "Hpt" and "Art", matching the aliases joined in
        ''' getSqlBlockJoinString. Because those prefixes are fixed, two such blocks in one query
        ''' would repeat the same aliases.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim sqlText As New System.Text.StringBuilder

            sqlText.Append(getSqlFieldsString(prefix))

            sqlText.Append(CSStructure.clsMain.getSqlFieldsString("Hpt"))
            ' The first fifteen flags here are the same sequence that getSqlBlockJoinString passes
            ' to the article join. Any change to one list should be mirrored in the other, so that
            ' the selected article columns and the joined article tables stay in step.
            sqlText.Append(CSStructure.clsArticle.getSqlBlockFieldsString("Art", False, False, False, True, True, False, False, True, True, False, False, False, False, False, True, False))

            ' When getSaveInfo is False nothing is added. When it is True, the columns use the
            ' condition prefix, so the join side must be called with getSaveInfo True as well to
            ' add the prefix&"Neu" and prefix&"Ae" joins.
            sqlText.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sqlText.ToString
        End Function

#End Region

#Region "getSqlBlockJoinString"

        ''' <summary>
        ''' Adds the condition table itself and then the joins for its main record and article. For
        ''' example, prefix "Sk" and tmpSourceIdField "X.Hpt_IdKey" give "LEFT JOIN
        ''' C_HauptKundeSonderkonditionen AS Sk ON X.Hpt_IdKey = Sk.HptKdSonder_HptIdKey AND
        ''' Sk.LoeschDat IS NULL ". tmpSourceIdField is inserted raw and must name a column already
        ''' in scope.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String
            Dim sqlText As New System.Text.StringBuilder

            ' The LoeschDat test sits in the ON clause rather than in WHERE. Source rows with no
            ' matching condition therefore still appear, with NULL condition columns, while each
            ' matching row repeats the source row once. The trailing space lets the next fragment
            ' be appended directly.
            sqlText.Append("LEFT JOIN C_HauptKundeSonderkonditionen AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptKdSonder_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            sqlText.Append(getSqlBlockJoinString(prefix, LanguageIdentifier, getSaveInfo))

            Return sqlText.ToString
        End Function

        ''' <summary>
        ''' Use this overload when the condition table is already in the FROM clause under the alias
        ''' prefix. It only adds the main-record and article joins that hang off that alias.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal LanguageIdentifier As String, ByVal getSaveInfo As Boolean) As String
            Dim sqlText As New System.Text.StringBuilder

            ' The main record is joined under "Hpt" through the condition's HptIdKey. This is the
            ' alias that getSqlBlockFieldsString reads with clsMain.getSqlFieldsString("Hpt").
            sqlText.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString("Hpt", prefix & ".HptKdSonder_HptIdKey", CSStructure.enumAddressIdentifier.None, False, False, False, False, False, False, False))

            ' LanguageIdentifier is used only here, passed unchanged to the article join. The
            ' article is keyed on the condition's ArtIdKey under alias "Art".
            sqlText.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, "Art", prefix & ".HptKdSonder_ArtIdKey", False, False, False, True, True, False, False, True, True, False, False, False, False, False, True, LanguageIdentifier, False))

            ' With getSaveInfo True, A_Haupt is joined twice: once as prefix&"Neu" on
            ' NeuHptUserIdKey and once as prefix&"Ae" on AeHptUserIdKey. For prefix "Sk" these
            ' aliases are SkNeu and SkAe. Both are LEFT JOINs, so a missing or deleted user leaves
            ' NULLs instead of dropping the condition row.
            sqlText.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sqlText.ToString
        End Function

#End Region

#Region "dbProperties"
        ''' <summary>
        ''' Returns the same table name that the join at the start of getSqlBlockCompleteJoinString
        ''' hard-codes. The value is a String although the property is typed Object.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_HauptKundeSonderkonditionen"
            End Get
        End Property

        ''' <summary>
        ''' Names the same column that getSqlFieldsString selects first as the row identity.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HptKdSonder_IdKey"
            End Get
        End Property

#End Region

    End Class

#End Region
    ''' <summary>
    ''' Both properties start as Nothing. Because TempAgreement_IdKey is Nullable, an unset value
    ''' stays distinguishable from 0.
    ''' </summary>
    Public Class clsFilter_TempCustomerData
        Public Property Customer_Nr As String = Nothing
        Public Property TempAgreement_IdKey As Nullable(Of Long) = Nothing
    End Class



    Partial Public Class clsMainAgreement_TempDataCustomer
        Implements iDatabaseItem
        Implements ICloneable

        ''' <summary>
        ''' Implements iDatabaseItem.IdKey, so code that works against that interface reads and
        ''' writes this value. As a plain Long it is 0 until assigned.
        ''' </summary>
        Public Property IdKey As Long Implements iDatabaseItem.IdKey
        ''' <summary>
        ''' Non-nullable, so it reads 0 rather than Nothing when no agreement has been set.
        ''' </summary>
        Public Property TempAgreement_Idkey As Long
        Public Property Customer_Number As String
        Public Property ContactPerson_Salutation As String
        Public Property ContactPerson_FirstName As String
        Public Property ContactPerson_LastName As String
        Public Property ContactPerson_CompanyName As String
        ''' <summary>
        ''' The VisitAdr_ group and the BillAdr_ group below hold the same set of address and
        ''' contact fields under parallel names. A field added to one group usually needs its twin
        ''' in the other.
        ''' </summary>
        Public Property VisitAdr_Name1 As String
        Public Property VisitAdr_Name2 As String
        Public Property VisitAdr_Name3 As String
        Public Property VisitAdr_Street As String
        Public Property VisitAdr_StreetNr As String
        Public Property VisitAdr_City As String
        Public Property VisitAdr_Zip As String
        Public Property VisitAdr_FederalState As String
        Public Property VisitAdr_Additonal As String
        Public Property VisitAdr_Tel As String
        Public Property VisitAdr_Fax As String
        Public Property VisitAdr_Mail As String
        Public Property VisitAdr_BillMail As String

        Public Property BillAdr_Name1 As String
        Public Property BillAdr_Name2 As String
        Public Property BillAdr_Name3 As String
        Public Property BillAdr_Street As String
        Public Property BillAdr_StreetNr As String
        Public Property BillAdr_City As String
        Public Property BillAdr_Zip As String
        Public Property BillAdr_FederalState As String
        Public Property BillAdr_Additonal As String
        Public Property BillAdr_Tel As String
        Public Property BillAdr_Fax As String
        Public Property BillAdr_Mail As String
        Public Property BillAdr_BillMail As String

        ''' <summary>
        ''' Nullable, so "no branch" is Nothing rather than 0. Branche_MatchCode is a separate
        ''' string and is not derived from this key by any code here.
        ''' </summary>
        Public Property Branche_IdKey As Nullable(Of Long)
        Public Property Branche_MatchCode As String
    End Class
End Class
