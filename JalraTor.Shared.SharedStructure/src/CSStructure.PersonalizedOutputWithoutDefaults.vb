' Holds the values for one personalized output as a flat set of auto-properties in the nested
' clsPersonalizedOutput, grouped by region into customer, bank connection, document, agreement,
' event, ticket and pilot list data. Almost every value is typed as String, so dates, sums and
' counts are stored as text, and nothing here parses or checks them. No property has an
' initializer, so the strings and the position list start as Nothing and the Short month count
' starts at 0 until a caller fills them. Related properties are not linked, so whoever fills the
' object must keep them consistent.
Partial Public Class CSStructure

  Partial Public Class clsPersonalizedOutput
    Implements System.ICloneable

#Region "Customer"
    ''' <summary>
    ''' Customer fields are independent strings; an unset one stays Nothing, so consumers must be
    ''' ready for both Nothing and empty values.
    ''' </summary>
    Public Property City As String
    Public Property Salutation As String
    Public Property Title As String
    Public Property Firstname As String
    Public Property Lastname As String
    Public Property Phone As String
    Public Property Fax As String
    Public Property Internet As String
    Public Property Mail As String
    Public Property Customer_Number As String
    Public Property Customer_DebitorNumber As String
    Public Property Customer_Other1 As String
    Public Property Customer_Other2 As String
    Public Property Customer_Other3 As String
    Public Property Customer_OnlineAccess As String
    Public Property Customer_OnlinePassword As String
    Public Property Customer_OnlineEMail As String
#End Region

#Region "Bankverbindung"
    Public Property BankConnection_BankName As String
    Public Property BankConnection_BankCity As String
    Public Property BankConnection_BIC As String
    ''' <summary>
    ''' IBAN and IBANMask are separate properties; setting one does not fill or update the other.
    ''' </summary>
    Public Property BankConnection_IBAN As String
    Public Property BankConnection_IBANMask As String

#End Region

#Region "Document"

    Public Property FormOfAddress As String

    Public Property User_Salutation As String
    Public Property User_Title As String
    Public Property User_Firstname As String
    Public Property User_Lastname As String
    Public Property User_Phone As String
    Public Property User_Fax As String
    Public Property User_Mail As String

    Public Property User_SignatureTag As String

    Public Property Document_Number As String
    Public Property Document_CollectiveBillNumber As String
    Public Property Document_Date As String
    Public Property Document_CustomerNumber As String
    Public Property Document_CustomerDate As String
    Public Property Document_DocumentNumberFree As String
    Public Property Document_Type As String
    Public Property Document_PaypalPlusDocumentReference As String
    ''' <summary>
    ''' Three header-related properties follow: this string, the plain DocumentHeaderText and the
    ''' typed DocumentHeader object. None is derived from another here, so each must be assigned on
    ''' its own.
    ''' </summary>
    Public Property Document_PaymentPractice_HeadText As String
    Public Property DocumentHeaderText As String
    Public Property DocumentHeader As clsPersonalizedOutput_Document_PaymentPractice_Headtext

#End Region

#Region "Vertrag"
    Public Property Document_Agent As String
    Public Property Document_AgreementNumber As String
    Public Property Document_OpenSum As String
    Public Property Document_AktDunningDate As String
    ''' <summary>
    ''' The Plus5, Plus7 and Plus14 dates are stored text and are not computed from
    ''' Document_AktDunningDate, so a caller that changes the base date must also refresh these.
    ''' </summary>
    Public Property Document_AktDunningDatePlus5 As String
    Public Property Document_AktDunningDatePlus7 As String
    Public Property Document_AktDunningDatePlus14 As String

    Public Property Agreement_Name As String
    Public Property Agreement_Number As String
    Public Property Agreement_Info As String
    Public Property Agreement_StartDate As String
    Public Property Agreement_EndDate As String

    Public Property Agreement_Quit As String
    Public Property Agreement_QuitDate As String

    Public Property Agreement_Agent As String

    Public Property Agreement_Object As String
    Public Property Agreement_BillingMode As String
    Public Property Agreement_AgreementMode As String
    Public Property Agreement_Sum As String
    Public Property Agreement_NetSum As String
    Public Property Agreement_PaymentPractice As String

    Public Property Agreement_GraduationDate As String
    ''' <summary>
    ''' This is the only Short field. It defaults to 0 when unset and holds at most 32767, unlike
    ''' the string fields, which default to Nothing.
    ''' </summary>
    Public Property Agreement_RunningTime_Month As Short
    Public Property Agreement_SumPerYear As String
    Public Property Agreement_NetSumPerYear As String

    Public Property Agreement_ELTADEX_Location As String
    Public Property Agreement_ELTADEX_Spotlink As String
    Public Property Agreement_ELTADEX_Package As String
    Public Property Agreement_ELTADEX_SpotLength As String
    Public Property Agreement_ELTADEX_SpotFrequency As String
    ''' <summary>
    ''' The position list is Nothing until a caller assigns a list, so code that iterates it must
    ''' check for Nothing first.
    ''' </summary>
    Public Property clsPersonalizedOutputPosition As List(Of clsPersonalizedOutputPosition)
    Public Property Agreement_ELTADEX_SendStartDate As String
    Public Property Agreement_ELTADEX_SendEndDate As String
    ''' <summary>
    ''' Like the dunning dates, these offset dates are plain strings, with no link inside this class
    ''' to the send start date or to today's date.
    ''' </summary>
    Public Property Agreement_ELTADEX_SendStartDatePlus28 As String
    Public Property Agreement_ELTADEX_TodayDatePlus7 As String
    Public Property Agreement_ELTADEX_TodayDatePlus14 As String
    Public Property Agreement_ELTADEX_TodayDatePlus28 As String
    Public Property Agreement_ELTADEX_DocumentEnd As String
    Public Property Agreement_ELTADEX_Flatrate As String
    Public Property Agreement_ELTADEX_SumPerYear As String
    Public Property Agreement_ELTADEX_NetSumPerYear As String
    Public Property Agreement_ELTADEX_ObjectBlock As String
    Public Property Agreement_DIGOOH_Sum_Sum As String
    Public Property Agreement_DIGOOH_NetSum_Sum As String
    ''' <summary>
    ''' Articles occupy three fixed slots of matchcode, description and price rather than a
    ''' collection, so a fourth article would need new properties here.
    ''' </summary>
    Public Property Agreement_Article1_Matchcode As String
    Public Property Agreement_Article1_ArticleDescription1 As String
    Public Property Agreement_Article1_Price As String
    Public Property Agreement_Article2_Matchcode As String
    Public Property Agreement_Article2_ArticleDescription1 As String
    Public Property Agreement_Article2_Price As String
    Public Property Agreement_Article3_Matchcode As String
    Public Property Agreement_Article3_ArticleDescription1 As String
    Public Property Agreement_Article3_Price As String

#End Region

#Region "Event"

    Public Property Event_StartDate As String
    Public Property Event_EndDate As String
    Public Property Event_Title As String
    Public Property Event_Text As String
#End Region

#Region "Ticket"

    Public Property Ticket_IdKey As String
    Public Property Ticket_Titel As String
    Public Property Ticket_State As String
    Public Property Ticket_OpeningDate As String
    Public Property Ticket_LastEntryDate As String
    Public Property Ticket_LastEntryText As String
    Public Property Ticket_LastEntrySource As String
    Public Property Ticket_Link As String
    ''' <summary>
    ''' Processing time is split into separate day and hour strings, and nothing here relates the
    ''' two.
    ''' </summary>
    Public Property Ticket_ProcessTimeDay As String
    Public Property Ticket_ProcessTimeHour As String

#End Region

#Region "Pliotliste"
    Public Property PilotList_FreeText As String
    Public Property PilotList_TargetMonthName As String
    Public Property PilotList_TargetYear As String
    Public Property PilotList_NextMonthSalary As String
    ''' <summary>
    ''' The HTML block is kept as a string exactly as assigned; this class neither escapes nor
    ''' validates it.
    ''' </summary>
    Public Property PilotList_HtmlBlock_Calculate As String
#End Region

  End Class
End Class
