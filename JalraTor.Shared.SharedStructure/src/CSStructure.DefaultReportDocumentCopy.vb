' Holds data classes for workflow program settings that decide, per document kind, whether a
' report copy is produced and which copy report and agent mail template go with it. Each class
' implements ICloneable by creating a fresh instance, copying its value fields and calling Clone
' on each nested object, so nested objects must be non-Nothing before cloning, except clsSaveInfo,
' which is checked. clsDefaultReportDocumentCopy also supplies shared helpers that build the
' SELECT column list and the LEFT JOIN clauses for reading one row of its table together with the
' referenced report and mail template rows. The field block and the join block use the same fixed
' aliases and the same prefix, so a query must take both from calls with equal arguments.
Partial Public Class CSStructure

#Region "Agreement"

    Partial Public Class clsWorkflowProgram_Agreement
        Implements System.ICloneable

#Region "Database"

        ''' <summary>
        ''' No As clause is given, so the property type is Object; callers get the table name string
        ''' boxed as Object and convert it where a String is needed.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_KonstantenProgramm_Vertrag"
            End Get
        End Property

        ''' <summary>
        ''' Name of the key column of the same table, returned as Object for the same reason as
        ''' dbTableName.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KonProgVtr_IdKey"
            End Get
        End Property

#End Region

    End Class

#End Region

#Region "Constant Program"

    ''' <summary>
    ''' Settings for one default invoicing input: a flag, a start time and two reports; Clone copies
    ''' the flag and clones the three nested objects.
    ''' </summary>
    Public Class clsDefaultInvoicingInput
        Implements System.ICloneable
        ''' <summary>
        ''' Starts False for a new instance; Clone copies it as a plain value.
        ''' </summary>
        Public Value As Boolean = False
        ''' <summary>
        ''' Created with the instance, so Clone can call Clone on it without a Nothing check;
        ''' assigning Nothing here would make Clone throw a NullReferenceException.
        ''' </summary>
        Public clsCSDate_StartTime As New clsCSDate
        ''' <summary>
        ''' Same rule as clsCSDate_StartTime: must stay non-Nothing for Clone to succeed.
        ''' </summary>
        Public clsReport As New clsReport
        ''' <summary>
        ''' Separate instance from clsReport, so the two reports can be changed on their own without
        ''' affecting each other.
        ''' </summary>
        Public clsReport_Copy As New clsReport
#Region "Clone"
        ''' <summary>
        ''' Builds the copy field by field; each nested object is replaced by its own Clone result
        ''' rather than shared with the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpClone As New clsDefaultInvoicingInput
            tmpClone.Value = Value
            tmpClone.clsCSDate_StartTime = clsCSDate_StartTime.Clone
            tmpClone.clsReport = clsReport.Clone
            tmpClone.clsReport_Copy = clsReport_Copy.Clone
            Return tmpClone
        End Function
#End Region
    End Class

    ''' <summary>
    ''' One row of settings: a key plus fifteen copy inputs, five in the CommercialAgency group and
    ''' ten in the Billing group, each describing one document kind, and save information.
    ''' </summary>
    Public Class clsDefaultReportDocumentCopy
        Implements System.ICloneable

        ''' <summary>
        ''' Starts at -1 and is only changed by a caller, so -1 marks an instance that has not been
        ''' given a key; Clone copies it unchanged.
        ''' </summary>
        Public IdKey As Long = -1
        '#######################################################################################
        Public clsDefaultReportDocumentCopyInput_CommercialAgency_Offering As New clsDefaultReportDocumentCopyInput
        ''' <summary>
        ''' The CommercialAgency group covers five document kinds: Offering, Order, Delivery, Bill
        ''' and Credit; each field is created with the instance.
        ''' </summary>
        Public clsDefaultReportDocumentCopyInput_CommercialAgency_Order As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_CommercialAgency_Delivery As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_CommercialAgency_Bill As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_CommercialAgency_Credit As New clsDefaultReportDocumentCopyInput
        '#######################################################################################
        Public clsDefaultReportDocumentCopyInput_Billing_Offering As New clsDefaultReportDocumentCopyInput
        ''' <summary>
        ''' The Billing group repeats the five kinds above and adds Request, Booking and three
        ''' Dunning levels, ten fields in all, each created with the instance.
        ''' </summary>
        Public clsDefaultReportDocumentCopyInput_Billing_Order As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Delivery As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Bill As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Credit As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Request As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Booking As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Dunning1 As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Dunning2 As New clsDefaultReportDocumentCopyInput
        Public clsDefaultReportDocumentCopyInput_Billing_Dunning3 As New clsDefaultReportDocumentCopyInput
        '#######################################################################################
        Public clsSaveInfo As New clsSaveInfo '->new object created in clsDefaultReportDocumentCopy
#Region "Clone"
        ''' <summary>
        ''' Copies IdKey and clones each of the fifteen inputs without a Nothing check, so every
        ''' input field must be set; clsSaveInfo alone may be Nothing, and the copy then keeps
        ''' Nothing instead of getting a new object.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpClone As New clsDefaultReportDocumentCopy
            tmpClone.IdKey = IdKey
            '#######################################################################################
            tmpClone.clsDefaultReportDocumentCopyInput_CommercialAgency_Offering = clsDefaultReportDocumentCopyInput_CommercialAgency_Offering.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_CommercialAgency_Order = clsDefaultReportDocumentCopyInput_CommercialAgency_Order.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_CommercialAgency_Delivery = clsDefaultReportDocumentCopyInput_CommercialAgency_Delivery.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_CommercialAgency_Bill = clsDefaultReportDocumentCopyInput_CommercialAgency_Bill.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_CommercialAgency_Credit = clsDefaultReportDocumentCopyInput_CommercialAgency_Credit.Clone
            '#######################################################################################
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Offering = clsDefaultReportDocumentCopyInput_Billing_Offering.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Order = clsDefaultReportDocumentCopyInput_Billing_Order.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Delivery = clsDefaultReportDocumentCopyInput_Billing_Delivery.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Bill = clsDefaultReportDocumentCopyInput_Billing_Bill.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Credit = clsDefaultReportDocumentCopyInput_Billing_Credit.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Request = clsDefaultReportDocumentCopyInput_Billing_Request.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Booking = clsDefaultReportDocumentCopyInput_Billing_Booking.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Dunning1 = clsDefaultReportDocumentCopyInput_Billing_Dunning1.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Dunning2 = clsDefaultReportDocumentCopyInput_Billing_Dunning2.Clone
            tmpClone.clsDefaultReportDocumentCopyInput_Billing_Dunning3 = clsDefaultReportDocumentCopyInput_Billing_Dunning3.Clone
            '#######################################################################################
            tmpClone.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            ' The result is typed Object by the ICloneable signature; callers cast it back to
            ' clsDefaultReportDocumentCopy.
            Return tmpClone
        End Function
#End Region
#Region "Database"
        ''' <summary>
        ''' Returns the column list for this table, each column aliased with its prefixed name in
        ''' brackets so the reader can look it up by that name. For example, with prefix "KP" the
        ''' first entry is "KP.KonProgRep_IdKey AS [KP.KonProgRep_IdKey], ". The prefix is a table
        ''' alias without a trailing dot; the method adds the dot itself. The list has 51 columns:
        ''' the key, then four columns (Kopie, KopieRepIdKey, VersandVt, VersandVt_MailIdKey) for
        ''' each of ten kinds and two columns (Kopie, KopieRepIdKey) for each of Anf, Bst and
        ''' Mahnung1 to 3.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            ' Built by plain string concatenation, one column per statement; the order here fixes
            ' the column order in the SELECT.
            Dim tmpString_SQL As String = ""
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_IdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_IdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_VersandVt" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_VersandVt" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_VersandVt_MailIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_VersandVt_MailIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Anf_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Anf_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Anf_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Anf_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Bst_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Bst_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Bst_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Bst_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung1_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung1_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung1_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung1_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung2_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung2_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung2_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung2_KopieRepIdKey" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung3_Kopie" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung3_Kopie" & "], "
            tmpString_SQL = tmpString_SQL & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung3_KopieRepIdKey" & " AS " & "[" & tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung3_KopieRepIdKey" & "], "

            ' Every entry, including the last, ends with ", ", so the caller must append further
            ' columns or strip the trailing comma before FROM.
            Return tmpString_SQL
        End Function

        ''' <summary>
        ''' Joins this table's columns with the columns of the joined rows: fifteen report blocks
        ''' and ten mail template blocks, followed by the save info columns when getSaveInfo is
        ''' True. The report and mail aliases such as "Hv_Ang" or "Fkt_Mahn1" are fixed and not
        ''' derived from tmpPrefixNoPoint, so repeating this block in one statement would repeat
        ''' those aliases. Each alias must match the one getSqlBlockJoinString uses, and the same
        ''' getSaveInfo value should be passed to both methods.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String,
                                                       ByVal getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) &
               clsReport.getSqlFieldsString("Hv_Ang", True) &
               clsReport.getSqlFieldsString("Hv_Auf", True) &
               clsReport.getSqlFieldsString("Hv_Lf", True) &
               clsReport.getSqlFieldsString("Hv_Rg", True) &
               clsReport.getSqlFieldsString("Hv_Gut", True) &
               clsReport.getSqlFieldsString("Fkt_Ang", True) &
               clsReport.getSqlFieldsString("Fkt_Auf", True) &
               clsReport.getSqlFieldsString("Fkt_Lf", True) &
               clsReport.getSqlFieldsString("Fkt_Rg", True) &
               clsReport.getSqlFieldsString("Fkt_Gut", True) &
               clsReport.getSqlFieldsString("Fkt_Anf", True) &
               clsReport.getSqlFieldsString("Fkt_Bst", True) &
               clsReport.getSqlFieldsString("Fkt_Mahn1", True) &
               clsReport.getSqlFieldsString("Fkt_Mahn2", True) &
               clsReport.getSqlFieldsString("Fkt_Mahn3", True) &
               clsMailTemplate.getSqlBlockFieldsString("Hv_Ang_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Hv_Auf_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Hv_Lf_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Hv_Rg_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Hv_Gut_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Fkt_Ang_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Fkt_Auf_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Fkt_Lf_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Fkt_Rg_Mail", False) &
               clsMailTemplate.getSqlBlockFieldsString("Fkt_Gut_Mail", False) &
               If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Builds the FROM-side joins that supply the aliases used in getSqlBlockFieldsString. Each
        ''' report alias is joined on the matching KopieRepIdKey column of the prefixed table, and
        ''' each mail alias is joined on the matching VersandVt_MailIdKey column. For example, with
        ''' prefix "KP" the alias "Fkt_Mahn1" is joined on
        ''' "KP.KonProgRep_Bel_Fkt_Mahnung1_KopieRepIdKey". Only ten kinds get a mail join, matching
        ''' the ten kinds that have a MailIdKey column.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String,
                                                     ByVal getSaveInfo As Boolean) As String
            ' A StringBuilder is used here because twenty-five or more join fragments are appended
            ' in sequence.
            Dim tmpString_SQL As New System.Text.StringBuilder
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Hv_Ang", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Hv_Auf", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Hv_Lf", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Hv_Rg", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Hv_Gut", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Ang", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Auf", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Lf", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Rg", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Gut", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Anf", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Anf_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Bst", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Bst_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Mahn1", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung1_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Mahn2", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung2_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsReport.getSqlBlockCompleteJoinString("Fkt_Mahn3", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Mahnung3_KopieRepIdKey"), True, False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Hv_Ang_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Ang_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Hv_Auf_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Auf_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Hv_Lf_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Lf_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Hv_Rg_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Rg_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Hv_Gut_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Hv_Gut_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Fkt_Ang_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Ang_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Fkt_Auf_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Auf_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Fkt_Lf_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Lf_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Fkt_Rg_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Rg_VersandVt_MailIdKey"), False))
            tmpString_SQL.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Fkt_Gut_Mail", (tmpPrefixNoPoint & ".KonProgRep_Bel_Fkt_Gut_VersandVt_MailIdKey"), False))
            ' When getSaveInfo is True, two LEFT JOINs to A_Haupt are added with aliases built
            ' from the prefix plus "Neu" and "Ae"; with prefix "KP" these are "KPNeu" and "KPAe".
            ' The LoeschDat IS NULL test sits in the ON clause, so a user row with LoeschDat set
            ' only empties the joined columns and does not remove the main row. When getSaveInfo
            ' is False, nothing is appended.
            tmpString_SQL.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu " & "ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                                 "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae " & "ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))
            ' Returns the joins in the same order in which the aliases appear in the field block.
            Return tmpString_SQL.ToString
        End Function

        ''' <summary>
        ''' Table read by the SQL helpers above; its columns all carry the KonProgRep_ prefix used
        ''' in getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_KonstantenProgramm_Report"
            End Get
        End Property

        ''' <summary>
        ''' Key column; it is also the first column listed by getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KonProgRep_IdKey"
            End Get
        End Property
#End Region
    End Class

    ''' <summary>
    ''' Setting for one document kind: a flag, the report used for the copy and the agent mail
    ''' setting; clsDefaultReportDocumentCopy holds fifteen of these.
    ''' </summary>
    Public Class clsDefaultReportDocumentCopyInput
        Implements System.ICloneable
        ''' <summary>
        ''' Starts False; Clone copies it as a plain value.
        ''' </summary>
        Public Value As Boolean = False
        ''' <summary>
        ''' Created with the instance; Clone calls Clone on it without a Nothing check, so it must
        ''' stay set.
        ''' </summary>
        Public clsReport_Copy As New clsReport
        ''' <summary>
        ''' Created with the instance for the same reason; its Clone result is cast back to its type
        ''' at the Clone step below.
        ''' </summary>
        Public clsDefaultReportDocumentCopyMailToAgentInput As New clsDefaultReportDocumentCopyMailToAgentInput
#Region "Clone"
        ''' <summary>
        ''' Builds a new input and fills it from this one; the nested report and mail setting are
        ''' cloned, not shared.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpClone As New clsDefaultReportDocumentCopyInput
            tmpClone.Value = Value
            tmpClone.clsReport_Copy = clsReport_Copy.Clone
            ' CType converts the Object returned by Clone; this succeeds because that Clone, shown
            ' below, always creates a clsDefaultReportDocumentCopyMailToAgentInput.
            tmpClone.clsDefaultReportDocumentCopyMailToAgentInput = CType(clsDefaultReportDocumentCopyMailToAgentInput.Clone, clsDefaultReportDocumentCopyMailToAgentInput)
            Return tmpClone
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Holds how a document copy goes to the agent and which mail template is used for it.
    ''' </summary>
    Public Class clsDefaultReportDocumentCopyMailToAgentInput
        Implements System.ICloneable
        ''' <summary>
        ''' Defaults to None; Clone copies the enum value directly.
        ''' </summary>
        Public DocumentCopyToAgent As enumDocumentCopyToAgent = enumDocumentCopyToAgent.None
        ''' <summary>
        ''' Created with the instance so Clone can clone it without a Nothing check.
        ''' </summary>
        Public clsMailTemplate_ToAgent As New clsMailTemplate
#Region "Clone"
        ''' <summary>
        ''' Copies the enum value and replaces the template with its own clone, so changing the
        ''' copy's template leaves the source unchanged.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpClone As New clsDefaultReportDocumentCopyMailToAgentInput
            tmpClone.DocumentCopyToAgent = DocumentCopyToAgent
            tmpClone.clsMailTemplate_ToAgent = clsMailTemplate_ToAgent.Clone
            Return tmpClone
        End Function
#End Region
    End Class
#End Region

    Partial Public Class clsCSFont
        Implements System.ICloneable
        ''' <summary>
        ''' Starts as an empty string rather than Nothing.
        ''' </summary>
        Private _FontTxt As String = ""
        ''' <summary>
        ''' Each new instance creates its own System.Drawing.Font of Arial at 10 points; 10.0! is a
        ''' Single literal, which matches the emSize parameter of that Font constructor.
        ''' </summary>
        Private _Font As System.Drawing.Font = New System.Drawing.Font("Arial", 10.0!)
    End Class


End Class
