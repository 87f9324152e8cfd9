' Defines settings and permission records nested in CSStructure for newsletters, agreements,
' calendar mail errors, the customer portal, extra mail delivery, workflow screen layouts, grid
' columns and authority flags. Every class implements ICloneable the same way: Clone creates a new
' instance and copies value fields and strings directly. Nested settings objects are copied by
' calling their own Clone and casting the result back with DirectCast. The types share no state at
' run time; callers fill and read them. The ticket settings also turn semicolon-separated address
' text into filtered arrays on each read, and clsAuthorityAbstractEnum keeps its four permissions
' both as a flag value and as Booleans that its setters keep in step.
Imports System.Drawing
Imports System.Windows.Forms
Imports JalraTor.[Shared].SharedStructure.CSStructure

Partial Public Class CSStructure

    Partial Public Class clsDefaultNewsletterInput
        Implements ICloneable

        ''' <summary>
        ''' Builds the copy field by field. The start date and the SMTP settings go through their
        ''' own Clone, so both must be set, because calling Clone on Nothing throws a
        ''' NullReferenceException. The remaining members are assigned as they are.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsDefaultNewsletterInput

            objClone.Sending = Me.Sending
            objClone.clsCSDate_StartTime = DirectCast(Me.clsCSDate_StartTime.Clone, clsCSDate)
            objClone.clsSMTPMailAdjustment = DirectCast(Me.clsSMTPMailAdjustment.Clone, clsSMTPMailAdjustment)
            objClone.DisplaynameRecipient = Me.DisplaynameRecipient

            objClone.AutoCheckOut_Active = Me.AutoCheckOut_Active
            objClone.AutoCheckOut_ConfirmationActive = Me.AutoCheckOut_ConfirmationActive
            objClone.AutoCheckOut_ConfirmationInternMailAddress = Me.AutoCheckOut_ConfirmationInternMailAddress
            objClone.AutoCheckOut_ServerIP = Me.AutoCheckOut_ServerIP
            objClone.AutoCheckOut_ServerPort = Me.AutoCheckOut_ServerPort

            Return objClone
        End Function

    End Class

    ''' <summary>
    ''' The only setting is Sending, so Clone is a single assignment into a fresh instance.
    ''' </summary>
    Public Class clsDefaultAgreementInput
        Implements ICloneable
        Public Sending As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objClone As New clsDefaultAgreementInput

            objClone.Sending = Me.Sending

            Return objClone

        End Function
    End Class

    ''' <summary>
    ''' Holds one flag, FalseMailAddress, which is False by default; Clone copies it into a new
    ''' instance.
    ''' </summary>
    Public Class clsCalenderMailError
        Implements ICloneable
        Public FalseMailAddress As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objClone As New clsCalenderMailError

            objClone.FalseMailAddress = Me.FalseMailAddress

            Return objClone

        End Function
    End Class

    ''' <summary>
    ''' Marked Serializable, so binary serialization writes its fields, including the image bytes;
    ''' the ticket, access, order, document and agreement classes below carry the same attribute.
    ''' </summary>
    <Serializable>
    Public Class clsDefaultCustomerPortale_GeneralInput
        Implements ICloneable
        Public URL As String = ""

        Public Company1 As Boolean = False
        Public Company2 As Boolean = False
        Public Company3 As Boolean = False

        ''' <summary>
        ''' Created with the instance so that Clone can call its Clone without a null check;
        ''' assigning Nothing here makes Clone throw.
        ''' </summary>
        Public clsMailTemplate_PasswordForgotten As New clsMailTemplate

        ''' <summary>
        ''' Logo and BackgroundImage stay Nothing until assigned, and Clone keeps Nothing as Nothing
        ''' instead of throwing.
        ''' </summary>
        Public Logo As Byte()
        Public BackgroundImage As Byte()

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objClone As New clsDefaultCustomerPortale_GeneralInput

            objClone.URL = Me.URL

            objClone.Company1 = Me.Company1
            objClone.Company2 = Me.Company2
            objClone.Company3 = Me.Company3

            objClone.clsMailTemplate_PasswordForgotten = DirectCast(Me.clsMailTemplate_PasswordForgotten.Clone, clsMailTemplate)

            ' Array.Clone makes a new Byte array with the same bytes; because Byte is a value
            ' type, changing the clone's image data leaves the original's unchanged.
            objClone.Logo = If(Me.Logo IsNot Nothing, DirectCast(Me.Logo.Clone, Byte()), Nothing)
            objClone.BackgroundImage = If(Me.BackgroundImage IsNot Nothing, DirectCast(Me.BackgroundImage.Clone, Byte()), Nothing)

            Return objClone
        End Function
    End Class

    <Serializable>
    Public Class clsDefaultCustomerPortale_TicketInput
        Implements ICloneable

        Public Active As Boolean = False
        Public Interval As Long = 0
        ''' <summary>
        ''' The three ticket types, the report and all mail templates are created with the instance.
        ''' Clone calls Clone on each without a null check, so none of them may be set to Nothing.
        ''' </summary>
        Public clsTicketType_AddressChange As New clsTicketType
        Public clsTicketType_Claim_Document As New clsTicketType
        Public clsTicketType_Claim_DocumentPosition As New clsTicketType

        Public clsReport_Retoure As New clsReport
        Public RetoureText As String = ""

        'Mail
        Public clsMailAdjustment As New clsSMTPMailAdjustment

        Public clsMailTemplate_OpenIntern As New clsMailTemplate
        Public clsMailTemplate_OpenExtern As New clsMailTemplate

        Public clsMailTemplate_Work As New clsMailTemplate

        Public clsMailTemplate_WorkWithTextIntern As New clsMailTemplate
        Public clsMailTemplate_WorkWithTextExtern As New clsMailTemplate

        Public clsMailTemplate_Close As New clsMailTemplate
        Public clsMailTemplate_AutoClose As New clsMailTemplate


        ''' <summary>
        ''' Raw semicolon-separated address list as entered. The property below derives the usable
        ''' addresses from it, so only this string is copied in Clone.
        ''' </summary>
        Public MailAddress_Copy_MailToCustomer_Input As String = ""
        Public Readonly Property MailAddress_Copy_MailToCustomer As String()
            Get
                Dim LS As New List(Of String)
                Dim strSplit As String() = MailAddress_Copy_MailToCustomer_Input.Split(";"c)
                For Each strMail As String In strSplit
                    ' The local part starts and ends with a letter or digit; each domain label
                    ' starts and ends with a letter or digit and is at least two characters long;
                    ' the final part is 2 to 9 letters.
                    Dim pattern As String = "^([0-9a-zA-Z]([-.\w]*[0-9a-zA-Z])*@([0-9a-zA-Z][-\w]*[0-9a-zA-Z]\.)+[a-zA-Z]{2,9})$"
                    Dim RE As New System.Text.RegularExpressions.Regex(pattern)
                    If strMail.Trim.Length > 0 And RE.IsMatch(strMail.Trim) Then
                        LS.Add(strMail)
                    End If
                Next
                Return LS.ToArray
            End Get
        End Property

        Public MailAddress_Copy_MailFromCustomer_Input As String = ""
        ''' <summary>
        ''' Filters the same way as MailAddress_Copy_MailToCustomer, but reads
        ''' MailAddress_Copy_MailFromCustomer_Input; callers must use the property name
        ''' MailAddress_Copy_MailFromCusFrommer exactly as written.
        ''' </summary>
        Public Readonly Property MailAddress_Copy_MailFromCusFrommer As String()
            Get
                Dim LS As New List(Of String)
                Dim strSplit As String() = MailAddress_Copy_MailFromCustomer_Input.Split(";"c)
                For Each strMail As String In strSplit
                    Dim pattern As String = "^([0-9a-zA-Z]([-.\w]*[0-9a-zA-Z])*@([0-9a-zA-Z][-\w]*[0-9a-zA-Z]\.)+[a-zA-Z]{2,9})$"
                    Dim RE As New System.Text.RegularExpressions.Regex(pattern)
                    If strMail.Trim.Length > 0 And RE.IsMatch(strMail.Trim) Then
                        LS.Add(strMail)
                    End If
                Next
                Return LS.ToArray
            End Get
        End Property


        ''' <summary>
        ''' For the address lists, only the two _Input strings are copied; the clone's address
        ''' arrays are derived from them on read and so match the original's.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsDefaultCustomerPortale_TicketInput

            objClone.Active = Me.Active
            objClone.Interval = Me.Interval
            objClone.clsTicketType_AddressChange = DirectCast(Me.clsTicketType_AddressChange.Clone, clsTicketType)
            objClone.clsTicketType_Claim_Document = DirectCast(Me.clsTicketType_Claim_Document.Clone, clsTicketType)
            objClone.clsTicketType_Claim_DocumentPosition = DirectCast(Me.clsTicketType_Claim_DocumentPosition.Clone, clsTicketType)

            objClone.clsReport_Retoure = DirectCast(Me.clsReport_Retoure.Clone, clsReport)
            objClone.RetoureText = Me.RetoureText

            objClone.clsMailAdjustment = DirectCast(Me.clsMailAdjustment.Clone, clsSMTPMailAdjustment)

            objClone.clsMailTemplate_OpenIntern = DirectCast(Me.clsMailTemplate_OpenIntern.Clone, clsMailTemplate)
            objClone.clsMailTemplate_OpenExtern = DirectCast(Me.clsMailTemplate_OpenExtern.Clone, clsMailTemplate)

            objClone.clsMailTemplate_Work = DirectCast(Me.clsMailTemplate_Work.Clone, clsMailTemplate)

            objClone.clsMailTemplate_WorkWithTextIntern = DirectCast(Me.clsMailTemplate_WorkWithTextIntern.Clone, clsMailTemplate)
            objClone.clsMailTemplate_WorkWithTextExtern = DirectCast(Me.clsMailTemplate_WorkWithTextExtern.Clone, clsMailTemplate)

            objClone.clsMailTemplate_Close = DirectCast(Me.clsMailTemplate_Close.Clone, clsMailTemplate)
            objClone.clsMailTemplate_AutoClose = DirectCast(Me.clsMailTemplate_AutoClose.Clone, clsMailTemplate)

            objClone.MailAddress_Copy_MailToCustomer_Input = Me.MailAddress_Copy_MailToCustomer_Input
            objClone.MailAddress_Copy_MailFromCustomer_Input = Me.MailAddress_Copy_MailFromCustomer_Input

            Return objClone
        End Function
    End Class

    <Serializable>
    Public Class clsDefaultCustomerPortale_Access
        Implements ICloneable
        ''' <summary>
        ''' Defaults are VeryWeak and Activate False; Clone copies the enum value directly.
        ''' </summary>
        Public PasswordClassification As enumClassification = enumClassification.VeryWeak
        Public Activate As Boolean = False
        Public clsCPType_Active As New clsCPType
        Public clsCPType_InActive As New clsCPType

        Public clsCommunicationType_Phone As New clsCommunicationType
        Public clsCommunicationType_Mail As New clsCommunicationType

        ''' <summary>
        ''' The contact person types and communication types go through their own Clone, so all four
        ''' must be non-Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objClone As New clsDefaultCustomerPortale_Access

            objClone.PasswordClassification = Me.PasswordClassification
            objClone.Activate = Me.Activate
            objClone.clsCPType_Active = DirectCast(Me.clsCPType_Active.Clone, clsCPType)
            objClone.clsCPType_InActive = DirectCast(Me.clsCPType_InActive.Clone, clsCPType)

            objClone.clsCommunicationType_Phone = DirectCast(Me.clsCommunicationType_Phone.Clone, clsCommunicationType)
            objClone.clsCommunicationType_Mail = DirectCast(Me.clsCommunicationType_Mail.Clone, clsCommunicationType)

            Return objClone
        End Function
    End Class

    <Serializable>
    Public Class clsDefaultCustomerPortale_OrderInput
        Implements ICloneable
        ''' <summary>
        ''' Every ArticleShow_ flag defaults to False and Clone copies them one by one; a flag added
        ''' here must also be added to Clone, or the clone will lose its value.
        ''' </summary>
        Public Activate As Boolean = False

        Public ArticleShow_ArticleNumber As Boolean = False
        Public ArticleShow_DistributorArticleNumber As Boolean = False
        Public ArticleShow_ArticleCode As Boolean = False

        Public ArticleShow_Description1 As Boolean = False
        Public ArticleShow_Description2 As Boolean = False
        Public ArticleShow_Description3 As Boolean = False
        Public ArticleShow_Description4 As Boolean = False
        Public ArticleShow_Description5 As Boolean = False

        Public ArticleShow_Longtext As Boolean = False
        Public ArticleShow_OfferText As Boolean = False
        Public ArticleShow_CatalogText As Boolean = False
        Public ArticleShow_ProductInfo As Boolean = False
        Public ArticleShow_DetailInfo As Boolean = False
        Public ArticleShow_PopUpInfo As Boolean = False

        Public ArticleShow_Inventory As Boolean = False


        Public clsDocumentNote As New clsDocumentNote

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objClone As New clsDefaultCustomerPortale_OrderInput

            objClone.Activate = Me.Activate

            objClone.ArticleShow_ArticleNumber = Me.ArticleShow_ArticleNumber
            objClone.ArticleShow_DistributorArticleNumber = Me.ArticleShow_DistributorArticleNumber
            objClone.ArticleShow_ArticleCode = Me.ArticleShow_ArticleCode

            objClone.ArticleShow_Description1 = Me.ArticleShow_Description1
            objClone.ArticleShow_Description2 = Me.ArticleShow_Description2
            objClone.ArticleShow_Description3 = Me.ArticleShow_Description3
            objClone.ArticleShow_Description4 = Me.ArticleShow_Description4
            objClone.ArticleShow_Description5 = Me.ArticleShow_Description5

            objClone.ArticleShow_Longtext = Me.ArticleShow_Longtext
            objClone.ArticleShow_OfferText = Me.ArticleShow_OfferText
            objClone.ArticleShow_CatalogText = Me.ArticleShow_CatalogText
            objClone.ArticleShow_ProductInfo = Me.ArticleShow_ProductInfo
            objClone.ArticleShow_DetailInfo = Me.ArticleShow_DetailInfo
            objClone.ArticleShow_PopUpInfo = Me.ArticleShow_PopUpInfo

            objClone.ArticleShow_Inventory = Me.ArticleShow_Inventory


            ' The document note is cloned through its own Clone and must not be Nothing.
            objClone.clsDocumentNote = DirectCast(Me.clsDocumentNote.Clone, clsDocumentNote)

            Return objClone
        End Function
    End Class

    <Serializable>
    Public Class clsDefaultCustomerPortale_DocumentInput
        Implements ICloneable
        ''' <summary>
        ''' Six independent visibility flags, all False by default, assigned directly in Clone.
        ''' </summary>
        Public Show_Offering As Boolean = False
        Public Show_Order As Boolean = False
        Public Show_Delivery As Boolean = False
        Public Show_Bill As Boolean = False
        Public Show_Credit As Boolean = False
        Public Show_IncomingPayments As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsDefaultCustomerPortale_DocumentInput

            objClone.Show_Offering = Me.Show_Offering
            objClone.Show_Order = Me.Show_Order
            objClone.Show_Delivery = Me.Show_Delivery
            objClone.Show_Bill = Me.Show_Bill
            objClone.Show_Credit = Me.Show_Credit
            objClone.Show_IncomingPayments = Me.Show_IncomingPayments

            Return objClone
        End Function
    End Class
    <Serializable>
    Public Class clsDefaultCustomerPortale_AgreementInput
        Implements ICloneable

        ''' <summary>
        ''' Values run from 0 to 3 in declaration order; None is 0 and is the default for
        ''' Show_Agreement.
        ''' </summary>
        Public Enum enumShowCustomerPortalAgreement
            None
            Active
            ActiveFuture
            All
        End Enum

        Public Show_Agreement As enumShowCustomerPortalAgreement = enumShowCustomerPortalAgreement.None
        Public AllowTermination As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsDefaultCustomerPortale_AgreementInput

            objClone.Show_Agreement = Me.Show_Agreement
            objClone.AllowTermination = Me.AllowTermination

            Return objClone
        End Function
    End Class

    Public Class clsDefaultMoreInput
        Implements ICloneable

        ''' <summary>
        ''' The event type and both SMTP settings are cloned through their own Clone. The _Sarei
        ''' members repeat Sending, the recipient and the SMTP settings as a second, independent
        ''' set.
        ''' </summary>
        Public clsEventType As New clsEventType
        Public Sending As Boolean = False

        Public MailAddressRecipient As String = ""
        Public clsMailAdjustment As New clsSMTPMailAdjustment

        Public Sending_Sarei As Boolean = False

        Public MailAddressRecipient_Sarei As String = ""
        Public clsMailAdjustment_Sarei As New clsSMTPMailAdjustment

        ''' <summary>
        ''' Plain strings that Clone assigns by reference; .NET strings are immutable, so the clone
        ''' and the original cannot change each other through them.
        ''' </summary>
        Public TenantID As String = ""
        Public ClientId As String = ""
        Public ClientSecret As String = ""

        Public ZielBenutzerID As String = ""

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objClone As New clsDefaultMoreInput

            objClone.clsEventType = DirectCast(Me.clsEventType.Clone, clsEventType)
            objClone.Sending = Me.Sending
            objClone.MailAddressRecipient = Me.MailAddressRecipient
            objClone.clsMailAdjustment = DirectCast(Me.clsMailAdjustment.Clone, clsSMTPMailAdjustment)

            objClone.Sending_Sarei = Me.Sending_Sarei

            objClone.MailAddressRecipient_Sarei = Me.MailAddressRecipient_Sarei
            objClone.clsMailAdjustment_Sarei = DirectCast(Me.clsMailAdjustment_Sarei.Clone, clsSMTPMailAdjustment)

            objClone.TenantID = Me.TenantID
            objClone.ClientId = Me.ClientId
            objClone.ClientSecret = Me.ClientSecret

            objClone.ZielBenutzerID = Me.ZielBenutzerID

            Return objClone
        End Function
    End Class
    Public Class clsProgramWorkflowPrintBackGroundImageReport
        Implements ICloneable

        Public Layout1 As New clsImage
        Public Layout2 As New clsImage
        Public Layout3 As New clsImage

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Clones each layout only when it is set, so a layout that is Nothing stays Nothing in
            ' the copy instead of throwing.
            Return New clsProgramWorkflowPrintBackGroundImageReport With {.Layout1 = If(Layout1 IsNot Nothing, DirectCast(Layout1.Clone, clsImage), Nothing), .Layout2 = If(Layout2 IsNot Nothing, DirectCast(Layout2.Clone, clsImage), Nothing), .Layout3 = If(Layout3 IsNot Nothing, DirectCast(Layout3.Clone, clsImage), Nothing)}
        End Function

    End Class

#Region "Workflow"
    Public Class clsWorkflowUserFormShow
        Implements ICloneable

        ''' <summary>
        ''' IdKey and MainIdKey start at -1 and MainDisplayKey at None; Clone copies all nine fields
        ''' in one initializer because each is a value or a string.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public FormName As String = ""
        Public Left As Long = 0
        Public Top As Long = 0
        Public Width As Long = 0
        Public Height As Long = 0
        Public Changed As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsWorkflowUserFormShow With {.IdKey = Me.IdKey, .MainIdKey = Me.MainIdKey, .MainDisplayKey = Me.MainDisplayKey, .FormName = Me.FormName, .Left = Me.Left, .Top = Me.Top, .Width = Me.Width, .Height = Me.Height, .Changed = Me.Changed}
        End Function

        ''' <summary>
        ''' Declared without As, so the property type is Object. It returns a fixed table name, and
        ''' dbPrimaryFieldName below returns a fixed key column name.
        ''' </summary>
        ReadOnly Property dbTableName
            Get
                Return "C_HauptUserSubFormShow"
            End Get
        End Property
        ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptUserSubFormShow_IdKey"
            End Get
        End Property


    End Class
    Public Class clsWorkflowUserCtrlShow
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public DisplayEnum As Long = 0

        Public CtrlName As String = ""

        Public Width1 As Long = 0
        ''' <summary>
        ''' Width2 is exposed through a property that reads and writes _Width2 with no extra checks,
        ''' so it behaves like the public Width1 and Width3 fields.
        ''' </summary>
        Private _Width2 As Long = 0
        Public Width3 As Long = 0

        Public WindowState As Integer = 0

        Public Property Width2 As Long
            Get
                Return _Width2
            End Get
            Set(value As Long)
                _Width2 = value
            End Set
        End Property

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Copies Changed even though that field is declared below; the order of members in the
            ' class does not affect this initializer.
            Return New clsWorkflowUserCtrlShow With {.IdKey = Me.IdKey, .MainIdKey = Me.MainIdKey, .MainDisplayKey = Me.MainDisplayKey, .DisplayEnum = Me.DisplayEnum, .CtrlName = Me.CtrlName, .Width1 = Me.Width1, .Width2 = Me.Width2, .Width3 = Me.Width3, .WindowState = Me.WindowState, .Changed = Me.Changed}
        End Function
        Public Changed As Boolean = False
    End Class
    Public Class clsShowWorkflow
        Implements ICloneable

        Public IdKey As Long = -1

        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public ShowKey As enumShowKey = enumShowKey.None
        Public Height As Long = 0
        ''' <summary>
        ''' DocumentMainInput is created with the instance, but Clone still checks it for Nothing,
        ''' as it does for Field, which starts as Nothing.
        ''' </summary>
        Public DocumentMainInput As New clsDocumentMainInput
        Public Field As clsShowWorkflowField()
        Public SaveChanges As Boolean = False
        Public Changed As Boolean = False
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsShowWorkflow
            objClone.IdKey = Me.IdKey

            objClone.MainDisplayKey = Me.MainDisplayKey
            objClone.ShowKey = Me.ShowKey
            objClone.Height = Me.Height
            objClone.DocumentMainInput = If(Me.DocumentMainInput IsNot Nothing, DirectCast(Me.DocumentMainInput.Clone, clsDocumentMainInput), Nothing)
            ' Passes the array to CloneList and turns the result into a new array with ToArray, so
            ' the clone never shares the original's array object; a Field of Nothing stays
            ' Nothing.
            objClone.Field = If(Me.Field IsNot Nothing, CloneList(Me.Field).ToArray, Nothing)
            objClone.SaveChanges = Me.SaveChanges

            objClone.Changed = Me.Changed
            Return objClone
        End Function

        ''' <summary>
        ''' Follows the same pattern as clsWorkflowUserFormShow: an Object-typed property returning
        ''' a fixed table name, with the key column name below.
        ''' </summary>
        ReadOnly Property dbTableName
            Get
                Return "C_HauptUserSubKonstantenAnzeige"
            End Get
        End Property
        ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptUserSubKon_IdKey"
            End Get
        End Property

    End Class
    Public Class clsShowWorkflowField
        Implements ICloneable

        Public IdKey As Long = -1

        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public Name As String = ""
        Public Description As String = ""

        Public PlaceHolderCharacter As enumPlaceHolderCharacter = enumPlaceHolderCharacter.None

        ''' <summary>
        ''' Point and Size are structures, so the values Clone copies are independent of the
        ''' original's.
        ''' </summary>
        Public FieldLocation As Drawing.Point = New Point
        Public FieldSize As Drawing.Size = New Size
        Public FontFamilyName As String = ""
        Public FontSize As Single = 0
        ''' <summary>
        ''' New FontStyle, New GraphicsUnit and New HorizontalAlignment each give the enum value 0,
        ''' which is Regular, World and Left respectively.
        ''' </summary>
        Public FontStyle As Drawing.FontStyle = New FontStyle
        Public FontUnit As Drawing.GraphicsUnit = New GraphicsUnit
        Public BorderStyle As Boolean = False
        Public BackColor As Long = 0
        Public ForeColor As Long = 0
        Public TextAlign As System.Windows.Forms.HorizontalAlignment = New HorizontalAlignment
        Public MultiLine As Boolean = False

        Public Delete As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Every field is a value or a string, so this single With initializer gives a complete
            ' copy.
            Return New clsShowWorkflowField With {.IdKey = Me.IdKey, .MainDisplayKey = Me.MainDisplayKey, .Name = Me.Name, .Description = Me.Description, .PlaceHolderCharacter = Me.PlaceHolderCharacter, .FieldLocation = Me.FieldLocation, .FieldSize = Me.FieldSize, .FontFamilyName = Me.FontFamilyName, .FontSize = Me.FontSize, .FontStyle = Me.FontStyle, .FontUnit = Me.FontUnit, .BorderStyle = Me.BorderStyle, .BackColor = Me.BackColor, .ForeColor = Me.ForeColor, .TextAlign = Me.TextAlign, .MultiLine = Me.MultiLine, .Delete = Me.Delete}
        End Function

    End Class

#End Region

    Public Class clsColumnsDefinition
        Implements ICloneable

        Public DisplayIndex As Long = 0
        ''' <summary>
        ''' Width defaults to 50 and DisplayIndex to 0; Clone copies both.
        ''' </summary>
        Public Width As Long = 50

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objClone As New clsColumnsDefinition
            objClone.DisplayIndex = Me.DisplayIndex
            objClone.Width = Me.Width
            Return objClone
        End Function
    End Class
    Public Class clsAuthorityAbstract
        Implements ICloneable

        Public Abstract As Boolean = False
        ''' <summary>
        ''' Bracketed because New is a Visual Basic keyword; every use needs the same escaping, as
        ''' in Clone.
        ''' </summary>
        Public [New] As Boolean = False
        Public Change As Boolean = False
        Public Delete As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objclone As New clsAuthorityAbstract
            objclone.Abstract = Me.Abstract
            objclone.[New] = Me.[New]
            objclone.Change = Me.Change
            objclone.Delete = Me.Delete
            Return objclone
        End Function
    End Class
    ''' <summary>
    ''' Holds the four permissions twice. The flag value _All is read by the Boolean properties, and
    ''' the four private Booleans are read by All. Setting All writes _All and the private Booleans. Setting a Boolean
    ''' property writes both its private field and _All.
    ''' </summary>
    Public Class clsAuthorityAbstractEnum
        Implements ICloneable

        ''' <summary>
        ''' The flag values 1, 2, 4 and 16 each use their own bit, so every combination of distinct
        ''' flags has a unique sum; the getter of All adds up these same numbers.
        ''' </summary>
        <Flags>
        Public Enum enumAuthorityAbstract
            None = 0
            Abstract = 1
            [New] = 2
            Change = 4
            Delete = 16
        End Enum

        Private _All As enumAuthorityAbstract = enumAuthorityAbstract.None
        Private _Abstract As Boolean = False
        Private _New As Boolean = False
        Private _Change As Boolean = False
        Private _Delete As Boolean = False

#Region "No Save (Only to Client)"
        Public Property [Abstract] As Boolean
            Get
                ' Tests the flag by name in the enum's text form. With _All = 5, ToString gives
                ' 'Abstract, Change', which contains 'Abstract', so this returns True; with _All =
                ' 0 the text is 'None' and the result is False.
                Return _All.ToString.Contains(enumAuthorityAbstract.Abstract.ToString)
            End Get
            Set(value As Boolean)
                _Abstract = value
                ' Adds or subtracts the flag only when the current state differs, so setting the
                ' same value twice changes nothing. With _All = 5, setting Abstract to False gives
                ' 4, and setting it to True again gives 5.
                If _All.ToString.Contains(enumAuthorityAbstract.Abstract.ToString) Then
                    If value = False Then
                        _All -= enumAuthorityAbstract.Abstract
                    End If
                Else
                    If value = True Then
                        _All += enumAuthorityAbstract.Abstract
                    End If
                End If
            End Set
        End Property

        Public Property [New] As Boolean
            Get
                ' Uses the same name test as Abstract; 'None' does not contain 'New', so an empty
                ' _All reads as False here.
                Return _All.ToString.Contains(enumAuthorityAbstract.[New].ToString)
            End Get
            Set(value As Boolean)
                _New = value
                If _All.ToString.Contains(enumAuthorityAbstract.[New].ToString) Then
                    If value = False Then
                        _All -= enumAuthorityAbstract.[New]
                    End If
                Else
                    If value = True Then
                        _All += enumAuthorityAbstract.[New]
                    End If
                End If
            End Set
        End Property

        Public Property Change As Boolean
            Get
                ' With _All = 20 the text is 'Change, Delete', so this returns True.
                Return _All.ToString.Contains(enumAuthorityAbstract.Change.ToString)
            End Get
            Set(value As Boolean)
                _Change = value
                If _All.ToString.Contains(enumAuthorityAbstract.Change.ToString) Then
                    If value = False Then
                        _All -= enumAuthorityAbstract.Change
                    End If
                Else
                    If value = True Then
                        _All += enumAuthorityAbstract.Change
                    End If
                End If
            End Set
        End Property

        Public Property Delete As Boolean
            Get
                Return _All.ToString.Contains(enumAuthorityAbstract.Delete.ToString)
            End Get
            Set(value As Boolean)
                ' Delete is 16, so adding it to 7 gives 23, whose text is 'Abstract, New, Change,
                ' Delete'.
                _Delete = value
                If _All.ToString.Contains(enumAuthorityAbstract.Delete.ToString) Then
                    If value = False Then
                        _All -= enumAuthorityAbstract.Delete
                    End If
                Else
                    If value = True Then
                        _All += enumAuthorityAbstract.Delete
                    End If
                End If
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Built from the private Booleans, not from _All. With Abstract and Change set it returns
        ''' 1 + 4 = 5. Set stores into _All and the private Booleans, so a value written here
        ''' comes back from this getter.
        ''' </summary>
        Public Property All As enumAuthorityAbstract
            Get
                ' Sums the numbers that match the flag values, and the Integer is converted to the
                ' enum on return; with all four Booleans set the result is 1 + 2 + 4 + 16 = 23.
                Dim a As Integer = 0
                a = If(_Abstract, 1, 0)
                a += If(_New, 2, 0)
                a += If(_Change, 4, 0)
                a += If(_Delete, 16, 0)

                Return a
            End Get
            Set(value As enumAuthorityAbstract)
                _All = value
                ' Each Boolean comes from a bit test, so the value 18 sets _New and _Delete and
                ' clears _Abstract and _Change.
                _Abstract = (value And enumAuthorityAbstract.Abstract) <> enumAuthorityAbstract.None
                _New = (value And enumAuthorityAbstract.[New]) <> enumAuthorityAbstract.None
                _Change = (value And enumAuthorityAbstract.Change) <> enumAuthorityAbstract.None
                _Delete = (value And enumAuthorityAbstract.Delete) <> enumAuthorityAbstract.None
            End Set
        End Property


        ''' <summary>
        ''' All is copied first, which seeds the clone's _All from this object's private Booleans.
        ''' The four property copies after it then set the clone's private Booleans, which All
        ''' reads, and add or remove flags so the clone's _All ends with this object's flags.
        ''' The All copy alone already gives the clone the same flags.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim objclone As New clsAuthorityAbstractEnum
            objclone.All = Me.All

            objclone.Abstract = Me.Abstract
            objclone.[New] = Me.[New]
            objclone.Change = Me.Change
            objclone.Delete = Me.Delete

            Return objclone
        End Function

    End Class
End Class
