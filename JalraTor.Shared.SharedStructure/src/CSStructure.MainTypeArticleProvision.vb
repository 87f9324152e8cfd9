' Holds in-memory records for agent and article provisions, article discount scales, inventory
' booking lines and record selection. It also builds the SQL text used to read those records. Most
' classes pair a deep Clone with shared functions that emit a column list and LEFT JOIN text under
' an alias the caller chooses. The column and join helpers of one class must be used together in a
' single query, because the column helpers read from fixed nested aliases that only the matching
' join helpers create. A complete-join function first opens the class's own table, then appends
' the joins for related tables that hang off that alias, and can add two user joins for save
' information. The dbTableName and dbPrimaryFieldName properties repeat the table and key names
' that the join text uses.
Imports System.Text
Imports Newtonsoft.Json
Imports CSMail

Partial Public Class CSStructure

#Region "Classes Erlaubnisse"
	Partial Public Class clsMainAgentSubProvision
		Inherits Object
		Implements ICloneable
		

        ''' <summary>
        ''' Gibt den vollständigen Join-String für die View mit Prefix und nötiger Hauptidentifizierung zurück
        ''' </summary>
        ''' <param name="prefix">Wählt den Prefix</param>
        ''' <returns>SQL-String</returns>
		Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getCostCentre As Boolean, getCustomsTariffNumber As Boolean, getSalesTax As Boolean, getQuantityUnit As Boolean, getProducer As Boolean, getProducerState As Boolean, getSaveInfo As Boolean) As String
			' Builds the base LEFT JOIN for this table under the alias given in prefix, then adds
			' the joins that hang off that alias. With prefix "Sp" and tmpSourceIdField "X.Id" the
			' first part reads "LEFT JOIN C_HauptVertreterSubProvision AS Sp ON X.Id =
			' Sp.HptVtSubProv_HptIdKey AND Sp.LoeschDat IS NULL ".
			Dim tmpSQLBlockString As New System.Text.StringBuilder
			
			' The LoeschDat test sits in the ON clause rather than in a WHERE, so an outer row
			' whose only match is deleted is kept and the joined columns come back NULL. Both
			' prefix and tmpSourceIdField are pasted into the SQL as they stand, so they must
			' already be valid SQL names or expressions.
			tmpSQLBlockString.Append("LEFT JOIN C_HauptVertreterSubProvision AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptVtSubProv_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
			' This must follow the base join, because every nested join takes its ON column from
			' the alias opened just above.
			tmpSQLBlockString.Append(getSqlBlockJoinString(prefix, getSaveInfo))
			
			getSqlBlockCompleteJoinString = tmpSQLBlockString.ToString
		End Function

        ''' <summary>
        ''' Gibt den Join-String für die View ohne Prefix und für die nötige Hauptidentifizierung zurück
        ''' </summary>
        ''' <param name="prefix">Wählt den Prefix</param>
        ''' <returns>SQL-String</returns>
		Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
			' Appends joins that read columns of an alias the caller has already opened under
			' prefix. A main record is joined under the fixed alias HptLf, and a document note
			' under the fixed alias Mrk. Neither alias depends on prefix, so one query can hold
			' this block only once without an alias clash.
			Dim tmpSQLBlockString As New System.Text.StringBuilder

            ' The ON column for HptLf is prefix & ".HptVtSubProv_HptIdKey_Lf", which is a
            ' different column from the HptVtSubProv_HptIdKey used by the base join.
            tmpSQLBlockString.Append(clsMain.getSqlBlockCompleteJoinString("HptLf", prefix & ".HptVtSubProv_HptIdKey_Lf", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            tmpSQLBlockString.Append(clsDocumentNote.getSqlBlockCompleteJoinString("Mrk", prefix & ".HptVtSubProv_MrkIdKey", False))

            ' When getSaveInfo is True, A_Haupt is joined twice. With prefix "Sp", alias SpNeu is
            ' matched on Sp.NeuHptUserIdKey and alias SpAe on Sp.AeHptUserIdKey, and each ON
            ' clause drops deleted rows. When getSaveInfo is False, an empty string is appended
            ' and the block is unchanged.
            tmpSQLBlockString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
			
			getSqlBlockJoinString = tmpSQLBlockString.ToString
		End Function

		''' <summary>
		''' Declared without a type, so it returns Object. The text must stay equal to the table
		''' named in getSqlBlockCompleteJoinString.
		''' </summary>
		Public ReadOnly Property dbTableName()
			Get
				Return "C_HauptVertreterSubProvision"
			End Get
		End Property
		''' <summary>
		''' Must name the same key column family (HptVtSubProv_) that the join text uses.
		''' </summary>
		Public ReadOnly Property dbPrimaryFieldName()
			Get
				Return "HptVtSubProv_IdKey"
			End Get
		End Property
		
	End Class
	''' <summary>
	''' Holds one row of D_ArtikelSubBuchung together with nested inventory header, rebooking header
	''' and article objects. The four Decimal quantities start at 0, and IdKey, PositionIdKey and
	''' SubIdKey start at -1.
	''' </summary>
	Public Class clsArticleInventoryArticle : Inherits Object : Implements ICloneable
		Public IdKey As Long = -1
		
		Public clsArticleInventoryHeader As New CSStructure.clsArticleInventoryHeader
		Public clsArticleInventoryRebookingHeader As New CSStructure.clsArticleInventoryRebookingHeader
		
		Public clsArticle As New CSStructure.clsArticle
		
		Public Lot_Counted As Decimal = 0
		Public Lot_Difference As Decimal = 0
		Public ActualStock_Old As Decimal = 0
		Public ActualStock_New As Decimal = 0
		
		Public PositionIdKey As Long = -1
		Public SubIdKey As Long = -1
		
		''' <summary>
		''' Declared without New, so it is Nothing until assigned. Clone, and any code that reads
		''' it, must allow for that.
		''' </summary>
		Public clsSaveInfo As clsSaveInfo
		''' <summary>
		''' Builds a deep copy by cloning each nested object through its own Clone and casting it
		''' back, and by copying the value fields directly. The header, rebooking header and article
		''' are cloned without a Nothing check, so they must still hold objects when Clone runs.
		''' </summary>
		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim tmpClone As New CSStructure.clsArticleInventoryArticle
			
			tmpClone.IdKey = IdKey
			
			tmpClone.clsArticleInventoryHeader = CType(clsArticleInventoryHeader.Clone, CSStructure.clsArticleInventoryHeader)
			tmpClone.clsArticleInventoryRebookingHeader = CType(clsArticleInventoryRebookingHeader.Clone, CSStructure.clsArticleInventoryRebookingHeader)
			tmpClone.clsArticle = CType(clsArticle.Clone, CSStructure.clsArticle)
			
			tmpClone.Lot_Counted = Lot_Counted
			tmpClone.Lot_Difference = Lot_Difference
			tmpClone.ActualStock_Old = ActualStock_Old
			tmpClone.ActualStock_New = ActualStock_New
			
			tmpClone.PositionIdKey = PositionIdKey
			tmpClone.SubIdKey = SubIdKey
			
			tmpClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo))
			
			Return tmpClone
		End Function
		
		''' <summary>
		''' Gibt Sql-String für die relevanten Felder zurück
		''' </summary>
		''' <param name="prefix">Wählt den Prefix</param>
		''' <returns>SQL-String</returns>
		Public Shared Function getSqlFieldsString(prefix As String) As String
			' Each entry has the form prefix.Column AS [prefix.Column]. With prefix "Buch", the
			' first entry reads "Buch.ArtSubBuch_IdKey AS [Buch.ArtSubBuch_IdKey], ", so result
			' names keep the alias and don't clash with same-named columns from other aliases.
			' Every entry, the last one included, ends with ", ", so the caller must follow with
			' more columns or trim the end.
			Dim tmpSQLFieldsString As New System.Text.StringBuilder
			
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_IdKey AS [" & prefix & ".ArtSubBuch_IdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_ArtIdKey AS [" & prefix & ".ArtSubBuch_ArtIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_LagIdKey AS [" & prefix & ".ArtSubBuch_LagIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_ArtSubVariIdKey AS [" & prefix & ".ArtSubBuch_ArtSubVariIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_Dat AS [" & prefix & ".ArtSubBuch_Dat], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_Art AS [" & prefix & ".ArtSubBuch_Art], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_KeineLagerbuchung AS [" & prefix & ".ArtSubBuch_KeineLagerbuchung], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_Nr AS [" & prefix & ".ArtSubBuch_Nr], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_Info AS [" & prefix & ".ArtSubBuch_Info], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_BearbeiterUserIdKey AS [" & prefix & ".ArtSubBuch_BearbeiterUserIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_Ist_Mg AS [" & prefix & ".ArtSubBuch_Ist_Mg], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_Diff_Mg AS [" & prefix & ".ArtSubBuch_Diff_Mg], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_BelSubPosIdKey AS [" & prefix & ".ArtSubBuch_BelSubPosIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_DatErfasst AS [" & prefix & ".ArtSubBuch_DatErfasst], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_BestaetigtUserIdKey AS [" & prefix & ".ArtSubBuch_BestaetigtUserIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_BestaetigtDat AS [" & prefix & ".ArtSubBuch_BestaetigtDat], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_ArtSubBuchIdKey AS [" & prefix & ".ArtSubBuch_ArtSubBuchIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_AbgeschlossenUserIdKey AS [" & prefix & ".ArtSubBuch_AbgeschlossenUserIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".ArtSubBuch_AbgeschlossenDat AS [" & prefix & ".ArtSubBuch_AbgeschlossenDat], ")
			
			getSqlFieldsString = tmpSQLFieldsString.ToString
		End Function
		
		
		''' <summary>
		''' Gibt Sql-String für den kompletten Select-Block zurück
		''' </summary>
		''' <param name="prefix">Wählt den Prefix</param>
		''' <returns>SQL-String</returns>
		Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
			' Concatenates this table's columns with those of the stock under the alias Lag and
			' three main records under the aliases HptQMBearbeiter, HptBestaetigt and
			' HptAbgeschlossen. These aliases must match the ones getSqlBlockJoinString creates,
			' otherwise the SELECT points at tables the query never joins.
			Dim tmpSQLFieldsString As New System.Text.StringBuilder
			
			tmpSQLFieldsString.Append(getSqlFieldsString(prefix))
			tmpSQLFieldsString.Append(clsStock.getSqlBlockFieldsString("Lag", False))
			tmpSQLFieldsString.Append(clsMain.getSqlBlockFieldsString("HptQMBearbeiter", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			tmpSQLFieldsString.Append(clsMain.getSqlBlockFieldsString("HptBestaetigt", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			tmpSQLFieldsString.Append(clsMain.getSqlBlockFieldsString("HptAbgeschlossen", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			' Save-info columns are added only when requested and are built from the caller's own
			' prefix. The same getSaveInfo value should also go to getSqlBlockJoinString.
			tmpSQLFieldsString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
			
			getSqlBlockFieldsString = tmpSQLFieldsString.ToString
		End Function
		
		''' <summary>
		''' Gibt den Join-String für die View ohne Prefix und für die nötige Haupt- und Adresstypidentifizierung zurück
		''' </summary>
		''' <param name="prefix">Wählt den Prefix</param>
		''' <returns>SQL-String</returns>
		Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
			' Expects D_ArtikelSubBuchung to be available under prefix already, because every ON
			' clause below reads prefix columns. With prefix "Buch", the stock joins on
			' Buch.ArtSubBuch_LagIdKey, and the three main records join on
			' Buch.ArtSubBuch_BearbeiterUserIdKey, Buch.ArtSubBuch_BestaetigtUserIdKey and
			' Buch.ArtSubBuch_AbgeschlossenUserIdKey.
			Dim tmpSQLBlockString As New System.Text.StringBuilder
			
			tmpSQLBlockString.Append(clsStock.getSqlBlockCompleteJoinString("Lag", prefix & ".ArtSubBuch_LagIdKey", False))
            tmpSQLBlockString.Append(clsMain.getSqlBlockCompleteJoinString("HptQMBearbeiter", prefix & ".ArtSubBuch_BearbeiterUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            tmpSQLBlockString.Append(clsMain.getSqlBlockCompleteJoinString("HptBestaetigt", prefix & ".ArtSubBuch_BestaetigtUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            tmpSQLBlockString.Append(clsMain.getSqlBlockCompleteJoinString("HptAbgeschlossen", prefix & ".ArtSubBuch_AbgeschlossenUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            ' These are the same two optional user joins as in the other classes: prefix & "Neu"
            ' and prefix & "Ae" against A_Haupt, each skipping deleted rows.
            tmpSQLBlockString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
			
			getSqlBlockJoinString = tmpSQLBlockString.ToString
		End Function
		
		''' <summary>
		''' Returns Object holding the table name. It must match the table whose ArtSubBuch_ columns
		''' the SQL helpers read.
		''' </summary>
		Public ReadOnly Property dbTableName()
			Get
				Return "D_ArtikelSubBuchung"
			End Get
		End Property
		''' <summary>
		''' The key column that getSqlFieldsString lists first.
		''' </summary>
		Public ReadOnly Property dbPrimaryFieldName()
			Get
				Return "ArtSubBuch_IdKey"
			End Get
		End Property
		
	End Class

    ''' <summary>
    ''' Provision settings for a main-type article. The class holds a base value and a value for a
    ''' second agent, a source enum that defaults to Agency, and an array of clsScale objects. Its
    ''' SQL helpers read B_HauptArtSubProvision.
    ''' </summary>
    Public Class clsMainTypeArticleProvision : Inherits Object : Implements ICloneable
        Public IdKey As Long = -1

        Public clsMainType As New clsMainType
        Public clsPriceCategory As New clsPriceCategory
        Public clsDocumentNote As New clsDocumentNote
        ''' <summary>
        ''' Because the field is initialized to Agency, a new object never holds the enum's default
        ''' zero value unless that happens to be Agency.
        ''' </summary>
        Public enumProvisionSource As enumProvisionSource = enumProvisionSource.Agency
        Public Provision0 As Decimal = 0
        Public Provision0_Agent2 As Decimal = 0


        ''' <summary>
        ''' In VB the number in New clsScale(10) {} is the upper bound, so the array has 11
        ''' elements, indices 0 to 10. The constructor fills every slot.
        ''' </summary>
        Public clsScale() As clsScale = New clsScale(10) {}

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Replaces each Nothing element with a new clsScale, so callers can use any index without
        ''' a Nothing check. The loop runs to Length - 1, so it still fits if the bound changes.
        ''' </summary>
        Public Sub New()
            For i = 0 To clsScale.Length - 1
                clsScale(i) = New clsScale
            Next
        End Sub

        ''' <summary>
        ''' Returns an independent copy. The nested main type, price category and note are cloned
        ''' through their own Clone, and the Decimal and enum fields are copied by value.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpClone As New clsMainTypeArticleProvision

            tmpClone.IdKey = IdKey

            tmpClone.clsMainType = CType(clsMainType.Clone, clsMainType)
            tmpClone.clsPriceCategory = CType(clsPriceCategory.Clone, clsPriceCategory)
            tmpClone.clsDocumentNote = CType(clsDocumentNote.Clone, clsDocumentNote)
            tmpClone.Provision0 = Provision0
            tmpClone.Provision0_Agent2 = Provision0_Agent2

            tmpClone.enumProvisionSource = enumProvisionSource

            ' Each scale is cloned into a new array, so changing a scale through the copy leaves
            ' the original unchanged. A Nothing array stays Nothing.
            tmpClone.clsScale = If(clsScale Is Nothing, Nothing, CloneList(Of clsScale)(clsScale).ToArray)

            tmpClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return tmpClone
        End Function

        ''' <summary>
        ''' Gibt Sql-String für die relevanten Felder zurück
        ''' </summary>
        ''' <param name="prefix">Wählt den Prefix</param>
        ''' <returns>SQL-String</returns>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            ' Lists the key, main-type key, price category, note key, ProvisionArt and Provision
            ' columns first. Then come the Ab, Provision and Ok columns for scales 1 to 10, 30
            ' entries in all, and finally ProvisionVt2 and the ten StaffelNProvisionVt2 columns.
            ' Each entry keeps its alias in the result name and ends with ", ".
            Dim tmpSQLFieldsString As New System.Text.StringBuilder

            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_IdKey AS [" & prefix & ".HptArtSubProv_IdKey], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_HptArtIdKey AS [" & prefix & ".HptArtSubProv_HptArtIdKey], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_PreisKategorie AS [" & prefix & ".HptArtSubProv_PreisKategorie], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_MrkIdKey AS [" & prefix & ".HptArtSubProv_MrkIdKey], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_ProvisionArt AS [" & prefix & ".HptArtSubProv_ProvisionArt], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Provision AS [" & prefix & ".HptArtSubProv_Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel1Ab AS [" & prefix & ".HptArtSubProv_Staffel1Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel1Provision AS [" & prefix & ".HptArtSubProv_Staffel1Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel1Ok AS [" & prefix & ".HptArtSubProv_Staffel1Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel2Ab AS [" & prefix & ".HptArtSubProv_Staffel2Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel2Provision AS [" & prefix & ".HptArtSubProv_Staffel2Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel2Ok AS [" & prefix & ".HptArtSubProv_Staffel2Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel3Ab AS [" & prefix & ".HptArtSubProv_Staffel3Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel3Provision AS [" & prefix & ".HptArtSubProv_Staffel3Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel3Ok AS [" & prefix & ".HptArtSubProv_Staffel3Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel4Ab AS [" & prefix & ".HptArtSubProv_Staffel4Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel4Provision AS [" & prefix & ".HptArtSubProv_Staffel4Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel4Ok AS [" & prefix & ".HptArtSubProv_Staffel4Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel5Ab AS [" & prefix & ".HptArtSubProv_Staffel5Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel5Provision AS [" & prefix & ".HptArtSubProv_Staffel5Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel5Ok AS [" & prefix & ".HptArtSubProv_Staffel5Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel6Ab AS [" & prefix & ".HptArtSubProv_Staffel6Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel6Provision AS [" & prefix & ".HptArtSubProv_Staffel6Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel6Ok AS [" & prefix & ".HptArtSubProv_Staffel6Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel7Ab AS [" & prefix & ".HptArtSubProv_Staffel7Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel7Provision AS [" & prefix & ".HptArtSubProv_Staffel7Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel7Ok AS [" & prefix & ".HptArtSubProv_Staffel7Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel8Ab AS [" & prefix & ".HptArtSubProv_Staffel8Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel8Provision AS [" & prefix & ".HptArtSubProv_Staffel8Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel8Ok AS [" & prefix & ".HptArtSubProv_Staffel8Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel9Ab AS [" & prefix & ".HptArtSubProv_Staffel9Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel9Provision AS [" & prefix & ".HptArtSubProv_Staffel9Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel9Ok AS [" & prefix & ".HptArtSubProv_Staffel9Ok], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel10Ab AS [" & prefix & ".HptArtSubProv_Staffel10Ab], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel10Provision AS [" & prefix & ".HptArtSubProv_Staffel10Provision], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel10Ok AS [" & prefix & ".HptArtSubProv_Staffel10Ok], ")
            ' # Start # Agent 2
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_ProvisionVt2 AS [" & prefix & ".HptArtSubProv_ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel1ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel1ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel2ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel2ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel3ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel3ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel4ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel4ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel5ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel5ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel6ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel6ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel7ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel7ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel8ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel8ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel9ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel9ProvisionVt2], ")
            tmpSQLFieldsString.Append(prefix & ".HptArtSubProv_Staffel10ProvisionVt2 AS [" & prefix & ".HptArtSubProv_Staffel10ProvisionVt2], ")
            ' # Ende # Agent 2

            Return tmpSQLFieldsString.ToString
        End Function

        ''' <summary>
        ''' Gibt Sql-String für den kompletten Select-Block zurück
        ''' </summary>
        ''' <param name="prefix">Wählt den Prefix</param>
        ''' <returns>SQL-String</returns>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            ' Adds the main type's columns under the fixed alias HptArt and the note's columns
            ' under Mrk. These names must match the aliases getSqlBlockJoinString joins.
            Dim tmpSQLFieldsString As New System.Text.StringBuilder

            tmpSQLFieldsString.Append(getSqlFieldsString(prefix))
            tmpSQLFieldsString.Append(clsMainType.getSqlBlockFieldsString("HptArt", False))
            tmpSQLFieldsString.Append(clsDocumentNote.getSqlBlockFieldsString("Mrk", False))

            tmpSQLFieldsString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpSQLFieldsString.ToString
        End Function

        ''' <summary>
        ''' Gibt den vollständigen Join-String für die View mit Prefix und nötiger Hauptidentifizierung zurück
        ''' </summary>
        ''' <param name="prefix">Wählt den Prefix</param>
        ''' <returns>SQL-String</returns>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            ' With prefix "Prov" and source "X.Id", the base join reads "LEFT JOIN
            ' B_HauptArtSubProvision AS Prov ON X.Id = Prov.HptArtSubProv_HptArtIdKey AND
            ' Prov.LoeschDat IS NULL ". The related joins follow, all keyed on Prov.
            Dim tmpSQLBlockString As New System.Text.StringBuilder

            tmpSQLBlockString.Append("LEFT JOIN B_HauptArtSubProvision AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptArtSubProv_HptArtIdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpSQLBlockString.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpSQLBlockString.ToString
        End Function

        ''' <summary>
        ''' Gibt den Join-String für die View ohne Prefix und für die nötige Hauptidentifizierung zurück
        ''' </summary>
        ''' <param name="prefix">Wählt den Prefix</param>
        ''' <returns>SQL-String</returns>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpSQLBlockString As New System.Text.StringBuilder

            ' Joins the main type back through the provision row's own HptArtIdKey under the fixed
            ' alias HptArt, passing a fixed set of flags. The fixed alias means this block can
            ' appear only once in a query.
            tmpSQLBlockString.Append(clsMainType.getSqlBlockCompleteJoinString("HptArt", prefix & ".HptArtSubProv_HptArtIdKey", False, False, False, False, False, False, False, True, False))
            tmpSQLBlockString.Append(clsDocumentNote.getSqlBlockCompleteJoinString("Mrk", prefix & ".HptArtSubProv_MrkIdKey", False))

            ' Optional user joins for save information. With prefix "Prov", they create ProvNeu
            ' and ProvAe; without save information, nothing is appended.
            tmpSQLBlockString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpSQLBlockString.ToString
        End Function

        ''' <summary>
        ''' Returns Object and must stay equal to the table opened in getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "B_HauptArtSubProvision"
            End Get
        End Property
        ''' <summary>
        ''' Must match the first column listed by getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptArtSubProv_IdKey"
            End Get
        End Property

    End Class

	''' <summary>
	''' Follows the same layout as clsMainTypeArticleProvision, but reads B_HauptArtSubRabatt. It
	''' holds a single base value, Allowance0, and has no second-agent or source fields.
	''' </summary>
	Public Class clsMainTypeArticleAllowance : Inherits Object : Implements ICloneable
		Public IdKey As Long = -1
		
		Public clsMainType As New clsMainType
		Public clsPriceCategory As New clsPriceCategory
		Public clsDocumentNote As New clsDocumentNote
		Public Allowance0 As Decimal = 0
		
		''' <summary>
		''' Also 11 elements, indices 0 to 10, each filled by the constructor.
		''' </summary>
		Public clsScale() As clsScale = New clsScale(10) {}
		
		Public clsSaveInfo As clsSaveInfo
		
		''' <summary>
		''' Gives every slot its own clsScale object, so no element is Nothing after construction.
		''' </summary>
		Public Sub New()
			For i = 0 To clsScale.Length - 1
				clsScale(i) = New clsScale
			Next
		End Sub
		
		''' <summary>
		''' Copies the nested objects through their Clone methods and copies Allowance0 by value, so
		''' the copy shares no mutable object with the original.
		''' </summary>
		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim tmpClone As New clsMainTypeArticleAllowance
			
			tmpClone.IdKey = IdKey

			tmpClone.clsMainType = CType(clsMainType.Clone, clsMainType)
			tmpClone.clsPriceCategory = CType(clsPriceCategory.Clone, clsPriceCategory)
			tmpClone.clsDocumentNote = CType(clsDocumentNote.Clone, clsDocumentNote)
			tmpClone.Allowance0 = Allowance0
			
			' As with the provision class, the copy gets its own clsScale objects.
			tmpClone.clsScale = If(clsScale Is Nothing, Nothing, CloneList(Of clsScale)(clsScale).ToArray)
			
			tmpClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo))
			
			Return tmpClone
		End Function
	
		''' <summary>
		''' Gibt Sql-String für die relevanten Felder zurück
		''' </summary>
		''' <param name="prefix">Wählt den Prefix</param>
		''' <returns>SQL-String</returns>
		Public Shared Function getSqlFieldsString(prefix As String) As String
			' Five leading columns (key, main-type key, price category, note key, Rabatt), then
			' the Ab, Rabatt and Ok columns for scales 1 to 10. Every entry ends with ", ", so the
			' caller must trim or append after the last one.
			Dim tmpSQLFieldsString As New System.Text.StringBuilder
			
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_IdKey AS [" & prefix & ".HptArtSubRab_IdKey], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_HptArtIdKey AS [" & prefix & ".HptArtSubRab_HptArtIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_PreisKategorie AS [" & prefix & ".HptArtSubRab_PreisKategorie], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_MrkIdKey AS [" & prefix & ".HptArtSubRab_MrkIdKey], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Rabatt AS [" & prefix & ".HptArtSubRab_Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel1Ab AS [" & prefix & ".HptArtSubRab_Staffel1Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel1Rabatt AS [" & prefix & ".HptArtSubRab_Staffel1Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel1Ok AS [" & prefix & ".HptArtSubRab_Staffel1Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel2Ab AS [" & prefix & ".HptArtSubRab_Staffel2Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel2Rabatt AS [" & prefix & ".HptArtSubRab_Staffel2Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel2Ok AS [" & prefix & ".HptArtSubRab_Staffel2Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel3Ab AS [" & prefix & ".HptArtSubRab_Staffel3Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel3Rabatt AS [" & prefix & ".HptArtSubRab_Staffel3Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel3Ok AS [" & prefix & ".HptArtSubRab_Staffel3Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel4Ab AS [" & prefix & ".HptArtSubRab_Staffel4Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel4Rabatt AS [" & prefix & ".HptArtSubRab_Staffel4Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel4Ok AS [" & prefix & ".HptArtSubRab_Staffel4Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel5Ab AS [" & prefix & ".HptArtSubRab_Staffel5Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel5Rabatt AS [" & prefix & ".HptArtSubRab_Staffel5Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel5Ok AS [" & prefix & ".HptArtSubRab_Staffel5Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel6Ab AS [" & prefix & ".HptArtSubRab_Staffel6Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel6Rabatt AS [" & prefix & ".HptArtSubRab_Staffel6Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel6Ok AS [" & prefix & ".HptArtSubRab_Staffel6Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel7Ab AS [" & prefix & ".HptArtSubRab_Staffel7Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel7Rabatt AS [" & prefix & ".HptArtSubRab_Staffel7Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel7Ok AS [" & prefix & ".HptArtSubRab_Staffel7Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel8Ab AS [" & prefix & ".HptArtSubRab_Staffel8Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel8Rabatt AS [" & prefix & ".HptArtSubRab_Staffel8Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel8Ok AS [" & prefix & ".HptArtSubRab_Staffel8Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel9Ab AS [" & prefix & ".HptArtSubRab_Staffel9Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel9Rabatt AS [" & prefix & ".HptArtSubRab_Staffel9Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel9Ok AS [" & prefix & ".HptArtSubRab_Staffel9Ok], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel10Ab AS [" & prefix & ".HptArtSubRab_Staffel10Ab], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel10Rabatt AS [" & prefix & ".HptArtSubRab_Staffel10Rabatt], ")
			tmpSQLFieldsString.Append(prefix & ".HptArtSubRab_Staffel10Ok AS [" & prefix & ".HptArtSubRab_Staffel10Ok], ")
			
			getSqlFieldsString = tmpSQLFieldsString.ToString
		End Function
		
		''' <summary>
		''' Gibt Sql-String für den kompletten Select-Block zurück
		''' </summary>
		''' <param name="prefix">Wählt den Prefix</param>
		''' <returns>SQL-String</returns>
		Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
			' The HptArt and Mrk aliases used here must match those created by
			' getSqlBlockJoinString in this class.
			Dim tmpSQLFieldsString As New System.Text.StringBuilder
			
			tmpSQLFieldsString.Append(getSqlFieldsString(prefix))
			tmpSQLFieldsString.Append(clsMainType.getSqlBlockFieldsString("HptArt", False))
			tmpSQLFieldsString.Append(clsDocumentNote.getSqlBlockFieldsString("Mrk", False))
			
			tmpSQLFieldsString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
			
			getSqlBlockFieldsString = tmpSQLFieldsString.ToString
		End Function
		
		''' <summary>
		''' Gibt den vollständigen Join-String für die View mit Prefix und nötiger Hauptidentifizierung zurück
		''' </summary>
		''' <param name="prefix">Wählt den Prefix</param>
		''' <returns>SQL-String</returns>
		Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
			' Matches tmpSourceIdField against HptArtSubRab_HptArtIdKey, and deleted discount rows
			' are filtered inside the ON clause. With prefix "Rab", every nested ON clause then
			' reads Rab columns.
			Dim tmpSQLBlockString As New System.Text.StringBuilder
			
			tmpSQLBlockString.Append("LEFT JOIN B_HauptArtSubRabatt AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptArtSubRab_HptArtIdKey AND " & prefix & ".LoeschDat IS NULL ")
			tmpSQLBlockString.Append(getSqlBlockJoinString(prefix, getSaveInfo))
			
			getSqlBlockCompleteJoinString = tmpSQLBlockString.ToString
		End Function
		
		''' <summary>
		''' Gibt den Join-String für die View ohne Prefix und für die nötige Hauptidentifizierung zurück
		''' </summary>
		''' <param name="prefix">Wählt den Prefix</param>
		''' <returns>SQL-String</returns>
		Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
			Dim tmpSQLBlockString As New System.Text.StringBuilder
			
			' Same fixed alias HptArt and flags as in the provision class, so a query can't join
			' both the provision block and this block without an alias clash.
			tmpSQLBlockString.Append(clsMainType.getSqlBlockCompleteJoinString("HptArt", prefix & ".HptArtSubRab_HptArtIdKey", False, False, False, False, False, False, False, True, False))
			tmpSQLBlockString.Append(clsDocumentNote.getSqlBlockCompleteJoinString("Mrk", prefix & ".HptArtSubRab_MrkIdKey", False))
			
			' Optional user joins for save information, named prefix & "Neu" and prefix & "Ae".
			tmpSQLBlockString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
			
			getSqlBlockJoinString = tmpSQLBlockString.ToString
		End Function
		
		''' <summary>
		''' Returns Object holding the table name used by getSqlBlockCompleteJoinString.
		''' </summary>
		Public ReadOnly Property dbTableName()
			Get
				Return "B_HauptArtSubRabatt"
			End Get
		End Property
		''' <summary>
		''' Must match the first column in getSqlFieldsString.
		''' </summary>
		Public ReadOnly Property dbPrimaryFieldName()
			Get
				Return "HptArtSubRab_IdKey"
			End Get
		End Property
		
	End Class
	
	Partial Public Class clsRecordSelection : Implements System.ICloneable
		''' <summary>
		''' Starts at -1, while Rec_intHauptIdKey starts at 0, so code that tests whether a value
		''' was set must use the right starting value for each field.
		''' </summary>
		Public Rec_IdKey As Long = -1
		Public Rec_MatchCode As String = ""
		Public Rec_MatchCodeOld As String = "" ' Matchcode alt, falls Wortgruppe
		
		''' <summary>
		''' Has no initializer, so it is Nothing until a byte array is assigned.
		''' </summary>
		Public Icon As Byte()
		
		Public Rec_strCompany2 As String = ""
		Public Rec_strCompany3 As String = ""
		' Standard
		Public Rec_clsState As New clsState
		Public Rec_clsCity As New clsCity
		Public Rec_blnAdrStandard As Boolean = False
		' Tierart
		Public Rec_clsSalutation As New clsSalutation
		
		' Hauptstamm
		Public Rec_intHauptIdKey As Long = 0
		
		''' <summary>
		''' Starts False for every new selection entry.
		''' </summary>
		Public Selected As Boolean = False
		
	End Class

#End Region
	
End Class
