Imports System.ComponentModel
Imports System.IO
Imports JalraTor.Style
Imports System.Runtime.Serialization.Formatters.Binary

<Serializable()> _
Public Class CSPictureBoxStyle

#Region "Main"
  
    Public Shared Function Load(ByVal StylePath As String) As CSPictureBoxStyle
        Try
            If System.IO.File.Exists(StylePath) = True Then
                Try
                    Dim aFile As New FileInfo(StylePath)
                    If (aFile.Attributes And FileAttributes.ReadOnly) <> 0 Then
                        aFile.Attributes = aFile.Attributes Xor FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try

                Dim _Formatter As New BinaryFormatter()
                _Formatter.Binder = New StyleFileBinder(GetType(CSPictureBoxStyle), GetType(JalraTor.Style.ImageStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile))
                Using _Stream As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    Dim _pictureStyle As CSPictureBoxStyle = DirectCast(_Formatter.Deserialize(_Stream), CSPictureBoxStyle)
                    _Stream.Close()
                    Return _pictureStyle
                End Using
            Else
                Return New CSPictureBoxStyle()
            End If
        Catch
            Return New CSPictureBoxStyle()
        End Try
    End Function

    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSPictureBoxStyle)
        Dim _Formatter As New BinaryFormatter
        Using _Buffer As New MemoryStream()
            _Formatter.Serialize(_Buffer, Style)
            If System.IO.File.Exists(StylePath) = True Then
                System.IO.File.Delete(StylePath)
            End If
            Using _Stream As Stream = File.Create(StylePath)
                _Buffer.WriteTo(_Stream)
                _Stream.Close()
            End Using
        End Using
    End Sub

    Public Sub New()
        img_Event = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_Reminder = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_History = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_CommercialAgency = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_Billing = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_IncomingPayments = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_InwardGoodsMovement = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_Ticket = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_MainCommunication = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_MainPhone = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}
        img_MainEMail = New ImageStyle With {.Clicked = New Bitmap(32, 32), .Disabled = New Bitmap(32, 32), .Enabled = New Bitmap(32, 32)}

        img_DialButton_0 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_1 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_2 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_3 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_4 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_5 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_6 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_7 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_8 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_9 = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_Sharp = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DialButton_Asterisk = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}

        img_SaveInfo = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_SaveInfoHistory = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ShowEdit_Mode = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ShowEdit_Variable = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ShowEdit_RestoreStandard = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ShowEdit_Delete = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_PrintChoiceTransfer_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_PrintChoiceTransfer_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Jira_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Jira_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Report = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Report_IP = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Report_Dunning = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Report_DME = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ReportDirect = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}

        img_Label = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_EMail = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_EMailSmall = New ImageStyle With {.Clicked = New Bitmap(16, 11), .Disabled = New Bitmap(16, 11), .Enabled = New Bitmap(16, 11)}
        img_Undock = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Picture_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Picture_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Copy = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Paste = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Up = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Down = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DocumentLinking_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_DocumentLinking_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_CopyPdf = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_GotoIncomingPayments = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_GotoDocument = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_PaymentShedule = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ExcelCalculation = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ContactPersonAdditionalInfo_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ContactPersonAdditionalInfo_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ContactPersonSignature_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ContactPersonSignature_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_CollapseExpand_Expand = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_CollapseExpand_Collapse = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_AddressStatistic_Charting = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_AddressStatistic_ChartSetting = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Print = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_MOREOpenVisit = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_AddressNotice_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_AddressNotice_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_AddressLinking = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Calendar = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Meeting = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_AddressInfo_Empty = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_AddressInfo_Full = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Audio = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_ShowMap = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_CS = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Resize = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Word = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_SearchAssistant = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_Ebay = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_mnu_Copy = New Bitmap(16, 16)
        img_mnu_Paste = New Bitmap(16, 16)
        img_mnu_SaveOnDesktop = New Bitmap(16, 16)
        img_TeamViewer = New ImageStyle With {.Clicked = New Bitmap(16, 11), .Disabled = New Bitmap(16, 11), .Enabled = New Bitmap(16, 11)}

        img_AutoBill = New ImageStyle With {.Clicked = New Bitmap(16, 11), .Disabled = New Bitmap(16, 11), .Enabled = New Bitmap(16, 11)}
        img_ProvisionHistory = New ImageStyle With {.Clicked = New Bitmap(16, 11), .Disabled = New Bitmap(16, 11), .Enabled = New Bitmap(16, 11)}
        img_Transfer = New ImageStyle With {.Clicked = New Bitmap(16, 11), .Disabled = New Bitmap(16, 11), .Enabled = New Bitmap(16, 11)}
        img_Random = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}
        img_PasswordChar = New ImageStyle With {.Clicked = New Bitmap(16, 16), .Disabled = New Bitmap(16, 16), .Enabled = New Bitmap(16, 16)}

    End Sub

#End Region

#Region "Main-Images"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Ereignis-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Ereignis-Bilder aus.")> Public Property img_Event() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Wiedervorlage-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Wiedervorlage-Bilder aus.")> Public Property img_Reminder() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Historie-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Historie-Bilder aus.")> Public Property img_History() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Handelsvertretung-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Handelsvertretung-Bilder aus.")> Public Property img_CommercialAgency() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Faktura-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Faktura-Bilder aus.")> Public Property img_Billing() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Zahlungseingangs-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Zahlungseingangs-Bilder aus.")> Public Property img_IncomingPayments() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Warenzugangs-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Warenzugangs-Bilder aus.")> Public Property img_InwardGoodsMovement() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Ticket-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Ticket-Bilder aus.")> Public Property img_Ticket() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Kommunikation-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Kommunikation-Bilder aus.")> Public Property img_MainCommunication() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Telefon-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Telefon-Bilder aus.")> Public Property img_MainPhone() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Mail-Bilder aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie die Bildserie mit der Größe von 32x32 Pixel als Mail-Bilder aus.")> Public Property img_MainEMail() As ImageStyle

#End Region

#Region "DialButtons"

    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 0 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 0 darstellt")> Public Property img_DialButton_0() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 1 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 1 darstellt")> Public Property img_DialButton_1() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 2 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 2 darstellt")> Public Property img_DialButton_2() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 3 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 3 darstellt")> Public Property img_DialButton_3() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 4 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 4 darstellt")> Public Property img_DialButton_4() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 5 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 5 darstellt")> Public Property img_DialButton_5() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 6 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 6 darstellt")> Public Property img_DialButton_6() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 7 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 7 darstellt")> Public Property img_DialButton_7() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 8 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 8 darstellt")> Public Property img_DialButton_8() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 9 darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - 9 darstellt")> Public Property img_DialButton_9() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - # darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - # darstellt")> Public Property img_DialButton_Sharp() As ImageStyle
    ''' <summary>
    ''' Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - * darstellt
    ''' </summary>
    <Category("DialButton"), Description("Hier definieren Sie die Bildserie welches die Wähl-Schaltfläche - * darstellt")> Public Property img_DialButton_Asterisk() As ImageStyle

#End Region

#Region "Save-Info"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Save-Info aus.
    ''' </summary>
    <Category("SaveInfo"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Save-Info aus.")> Public Property img_SaveInfo() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Save-Info History aus.
    ''' </summary>
    <Category("SaveInfoHistory"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Save-Info History aus.")> Public Property img_SaveInfoHistory() As ImageStyle
#End Region

#Region "Show Edit"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode für die Anzeige aus.
    ''' </summary>
    <Category("ShowEdit"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode für die Anzeige aus.")> Public Property img_ShowEdit_Mode() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode - Variablenauflistung für die Anzeige aus.
    ''' </summary>
    <Category("ShowEdit"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode - Variablenauflistung für die Anzeige aus.")> Public Property img_ShowEdit_Variable() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode - Standard wiederherstellen für die Anzeige aus.
    ''' </summary>
    <Category("ShowEdit"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode - Standard wiederherstellen für die Anzeige aus.")> Public Property img_ShowEdit_RestoreStandard() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode - aktuelle Ansicht löschen für die Anzeige aus.
    ''' </summary>
    <Category("ShowEdit"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Edit-Mode - aktuelle Ansicht löschen für die Anzeige aus.")> Public Property img_ShowEdit_Delete() As ImageStyle
#End Region

#Region "Print Choice Transfer"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Druck-Weitergabe der Selektion - ohne Inhalt aus.
    ''' </summary>
    <Category("PrintChoiceTransfer"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Druck-Weitergabe der Selektion - ohne Inhalt aus.")> Public Property img_PrintChoiceTransfer_Empty() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Druck-Weitergabe der Selektion - mit Inhalt aus.
    ''' </summary>
    <Category("PrintChoiceTransfer"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Druck-Weitergabe der Selektion - mit Inhalt aus.")> Public Property img_PrintChoiceTransfer_Full() As ImageStyle
#End Region

#Region "Agreement"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als JIRA-Schnittstelle - nicht ausgeführt aus.
    ''' </summary>
    <Category("Agreement"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als JIRA-Schnittstelle - nicht ausgeführt aus.")> Public Property img_Jira_Empty() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als JIRA-Schnittstelle - ausgeführt aus.
    ''' </summary>
    <Category("Agreement"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als JIRA-Schnittstelle - ausgeführt aus.")> Public Property img_Jira_Full() As ImageStyle
#End Region
#Region "Report"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Report aus.
    ''' </summary>
    <Category("Report"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Report aus.")> Public Property img_Report() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Report-Zahlungseingang aus.
    ''' </summary>
    <Category("Report"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Report-Zahlungseingang aus.")> Public Property img_Report_IP() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Report-Mahnungen (von heute) aus.
    ''' </summary>
    <Category("Report"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Report-Mahnungen (von heute) aus.")> Public Property img_Report_Dunning() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Report-DTA aus.
    ''' </summary>
    <Category("Report"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Report-DTA aus.")> Public Property img_Report_DME() As ImageStyle
#End Region
#Region "Report Direct"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Direktdruck aus.
    ''' </summary>
    <Category("ReportDirect"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Direktdruck aus.")> Public Property img_ReportDirect() As ImageStyle
#End Region

#Region "Label"

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Label aus.
    ''' </summary>
    <Category("Label"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Label aus.")> Public Property img_Label() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als EMail aus.
    ''' </summary>
    <Category("EMail"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als EMail aus.")> Public Property img_EMail() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als EMail-klein aus.
    ''' </summary>
    <Category("EMailSmall"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als EMail-klein aus.")> Public Property img_EMailSmall() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Undock-Bilder aus.
    ''' </summary>
    <Category("Undock"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Undock-Bilder aus.")> Public Property img_Undock() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - ohne Inhalt aus.
    ''' </summary>
    <Category("Picture"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - ohne Inhalt aus.")> Public Property img_Picture_Empty() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - mit Inhalt aus.
    ''' </summary>
    <Category("Picture"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - mit Inhalt aus.")> Public Property img_Picture_Full() As ImageStyle

#End Region

#Region "Copy & Paste"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Kopieren aus.
    ''' </summary>
    <Category("CopyPaste"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Kopieren aus.")> Public Property img_Copy() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Einfügen aus.
    ''' </summary>
    <Category("CopyPaste"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Einfügen aus.")> Public Property img_Paste() As ImageStyle

#End Region

#Region "Up & Down"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'nach Oben' aus.
    ''' </summary>
    <Category("UpDown"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'nach Oben' aus.")> Public Property img_Up() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'nach unten' aus.
    ''' </summary>
    <Category("UpDown"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'nach unten' aus.")> Public Property img_Down() As ImageStyle

#End Region

#Region "DocumentLinking"

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Beleg-Verknüpfung - ohne Inhalt  aus.
    ''' </summary>
    <Category("DocumentLinking"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Beleg-Verknüpfung - ohne Inhalt  aus.")> Public Property img_DocumentLinking_Empty() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Beleg-Verknüpfung - mit Inhalt aus.
    ''' </summary>
    <Category("DocumentLinking"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Beleg-Verknüpfung - mit Inhalt aus.")> Public Property img_DocumentLinking_Full() As ImageStyle
#End Region

#Region "CopyPdf"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Kopie (PDF) anzeigen aus.
    ''' </summary>
    <Category("CopyPdf"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Kopie (PDF) anzeigen aus.")> Public Property img_CopyPdf() As ImageStyle
#End Region

#Region "Goto"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für 'Gehe zu Zahlungseingang der Rechnung' aus.
    ''' </summary>
    <Category("GotoIncomingPayments"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für 'Gehe zu Zahlungseingang der Rechnung' aus.")> Public Property img_GotoIncomingPayments() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für 'Gehe zur Rechnung' aus.
    ''' </summary>
    <Category("GotoDocument"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für 'Gehe zur Rechnung' aus.")> Public Property img_GotoDocument() As ImageStyle

#End Region
#Region "PaymentShedule"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für 'Zahlungsplan' aus.
    ''' </summary>
    <Category("PaymentShedule"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für 'Zahlungsplan' aus.")> Public Property img_PaymentShedule() As ImageStyle
#End Region
#Region "ExcelCalculation"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Excel-Kalkulation anzeigen aus.
    ''' </summary>
    <Category("ExcelCalculation"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Excel-Kalkulation anzeigen aus.")> Public Property img_ExcelCalculation() As ImageStyle
#End Region
#Region "ContactPerson"

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Zusatz - ohne Inhalt aus.
    ''' </summary>
    <Category("ContactPersonAdditionalInfo"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Zusatz - ohne Inhalt aus.")> Public Property img_ContactPersonAdditionalInfo_Empty() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Zusatz - mit Inhalt aus.
    ''' </summary>
    <Category("ContactPersonAdditionalInfo"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Zusatz - mit Inhalt aus.")> Public Property img_ContactPersonAdditionalInfo_Full() As ImageStyle


    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Signatur - ohne Inhalt aus.
    ''' </summary>
    <Category("ContactPersonSignature"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Signatur - ohne Inhalt aus.")> Public Property img_ContactPersonSignature_Empty() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Signatur - mit Inhalt aus.
    ''' </summary>
    <Category("ContactPersonSignature"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ansprechpartner-Signatur - mit Inhalt aus.")> Public Property img_ContactPersonSignature_Full() As ImageStyle
#End Region
#Region "CollapseExpand"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ausklappen / Einklappen - Ausklappen  aus.
    ''' </summary>
    <Category("CollapseExpand"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ausklappen / Einklappen - Ausklappen  aus.")> Public Property img_CollapseExpand_Expand() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ausklappen / Einklappen - Einklappen aus.
    ''' </summary>
    <Category("CollapseExpand"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Ausklappen / Einklappen - Einklappen aus.")> Public Property img_CollapseExpand_Collapse() As ImageStyle

#End Region

#Region "AdressStatistic"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - Charting aus.
    ''' </summary>
    <Category("AddressStatistic"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - Charting aus.")> Public Property img_AddressStatistic_Charting() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - Charteinstellungen aus.
    ''' </summary>
    <Category("AddressStatistic"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - Charteinstellungen aus.")> Public Property img_AddressStatistic_ChartSetting() As ImageStyle

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Druck aus.
    ''' </summary>
    <Category("AddressStatistic"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Druck aus.")> Public Property img_Print() As ImageStyle

#End Region

#Region "AddressEvent"

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - MORE Besuch anzeigen aus.
    ''' </summary>
    <Category("MORE"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Bild - MORE Besuch anzeigen aus.")> Public Property img_MOREOpenVisit() As ImageStyle

#End Region

#Region "AddressNotice"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Notiz - ohne Inhalt aus.
    ''' </summary>
    <Category("AddressNotice"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Notiz - ohne Inhalt aus.")> Public Property img_AddressNotice_Empty() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Notiz - mit Inhalt aus.
    ''' </summary>
    <Category("AddressNotice"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Notiz - mit Inhalt aus.")> Public Property img_AddressNotice_Full() As ImageStyle

#End Region

#Region "AddressLinking"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Verknüpfung aus.
    ''' </summary>
    <Category("AddressLinking"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Verknüpfung aus.")> Public Property img_AddressLinking() As ImageStyle

#End Region

#Region "Calendar"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Kalender aus.
    ''' </summary>
    <Category("Calendar"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Kalender aus.")> Public Property img_Calendar() As ImageStyle
#End Region

#Region "Meeting"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Termineingabe aus.
    ''' </summary>
    <Category("Meeting"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Termineingabe aus.")> Public Property img_Meeting() As ImageStyle
#End Region

#Region "AdressInfo"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Info - ohne Inhalt aus.
    ''' </summary>
    <Category("AddressInfo"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Info - ohne Inhalt aus.")> Public Property img_AddressInfo_Empty() As ImageStyle
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Info - mit Inhalt aus.
    ''' </summary>
    <Category("AddressInfo"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Adress-Info - mit Inhalt aus.")> Public Property img_AddressInfo_Full() As ImageStyle


#End Region

#Region "Audio"

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Audio aus.
    ''' </summary>
    <Category("Audio"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Audio aus.")> Public Property img_Audio() As ImageStyle

#End Region

#Region "Map"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Karte aus.
    ''' </summary>
    <Category("Map"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Karte aus.")> Public Property img_ShowMap() As ImageStyle
#End Region

#Region "CS"

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als CS aus.
    ''' </summary>
    <Category("CS"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als CS aus.")> Public Property img_CS() As ImageStyle

#End Region

#Region "resize"

    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'Größe ändern' aus.
    ''' </summary>
    <Category("Resize"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'Größe ändern' aus.")> Public Property img_Resize() As ImageStyle

#End Region

#Region "Word"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Word aus.
    ''' </summary>
    <Category("Word"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Word aus.")> Public Property img_Word() As ImageStyle
#End Region

#Region "SearchAssistant"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Such-Assistent aus.
    ''' </summary>
    <Category("SearchAssistant"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als Such-Assistent aus.")> Public Property img_SearchAssistant() As ImageStyle
#End Region

#Region "Ebay"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Ebay aus.
    ''' </summary>
    <Category("Ebay"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Ebay aus.")> Public Property img_Ebay() As ImageStyle
#End Region

#Region "mnu_image"
    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16Pixel als Menü-Bild für Kopieren des angezeigten Bildes aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie ein Bild mit der Größe von 16x16Pixel als Menü-Bild für Kopieren des angezeigten Bildes aus.")> Public Property img_mnu_Copy() As Image
    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16Pixel als Menü-Bild für Einfügen des kopierten Bildes aus.
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie ein Bild mit der Größe von 16x16Pixel als Menü-Bild für Einfügen des kopierten Bildes aus.")> Public Property img_mnu_Paste() As Image
    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16Pixel als Menü-Bild für "Auf dem Desktop speichern.".
    ''' </summary>
    <Category("MainFunction"), Description("Bitte wählen Sie ein Bild mit der Größe von 16x16Pixel als Menü-Bild für ""Auf dem Desktop speichern."".")> Public Property img_mnu_SaveOnDesktop() As Image
#End Region

#Region "TeamViewer"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als TeamViewer aus.
    ''' </summary>
    <Category("TeamViewer"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als TeamViewer aus.")> Public Property img_TeamViewer() As ImageStyle
#End Region

#Region "AutoBill"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Automatische Rechnungstellung aus.
    ''' </summary>
    <Category("AutoBill"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Automatische Rechnungstellung aus.")> Public Property img_AutoBill() As ImageStyle
#End Region

#Region "ProvisionHistory"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Provisionshistorie aus.
    ''' </summary>
    <Category("ProvisionHistory"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Provisionshistorie aus.")> Public Property img_ProvisionHistory() As ImageStyle
#End Region

#Region "Transfer"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Transfer aus.
    ''' </summary>
    <Category("Transfer"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel für Transfer aus.")> Public Property img_Transfer() As ImageStyle
#End Region
#Region "Random"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'Zufallswert ermitteln' aus.
    ''' </summary>
    <Category("Random"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'Zufallswert ermitteln' aus.")> Public Property img_Random() As ImageStyle
#End Region
#Region "PasswordChar"
    ''' <summary>
    ''' Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'Passwort-Zeichen ausblenden' aus.
    ''' </summary>
    <Category("PasswordChar"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'Passwort-Zeichen ausblenden' aus.")> Public Property img_PasswordChar() As ImageStyle
#End Region
End Class
