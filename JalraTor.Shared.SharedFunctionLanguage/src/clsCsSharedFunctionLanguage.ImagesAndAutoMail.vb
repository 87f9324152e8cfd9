' Turns user settings, language texts and raw bytes into the forms other code needs: a SQL
' condition over document types, localized delete messages and file-dialog filters, report objects
' parsed from text files, colors, bitmaps, due dates, next contact dates and outgoing status
' mails. Most methods are independent and read only their arguments plus the language texts in
' MeLanguage. The image methods feed one another: SendAutoMail turns a screenshot into PNG bytes
' through ImageToByte. The resize methods dispose their intermediate bitmaps and streams, so
' callers own only what is returned.
Imports System.Drawing
Imports JalraTor.Shared.SharedFunction
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class clsCsSharedFunctionLanguage

    ''' <summary>
    ''' Builds an extra WHERE fragment matching rows aliased Bel. Base type 2 goes with the first
    ''' settings object and base type 3 with the second. Document types 1 to 5 are allowed for both,
    ''' and type 6 only for the second. Each enabled flag adds one parenthesized pair followed by
    ''' OR, and the tail is trimmed at the end. The fragment starts with AND, so it must be appended
    ''' after an existing condition.
    ''' </summary>
    Public Function getLastContactSubSqlString(ProgramWorkflowCommercialAgency_DocumentContactEvaluation As clsDocumentContactEvaluation, ProgramWorkflowBilling_DocumentContactEvaluation As clsDocumentContactEvaluation) As String
        getLastContactSubSqlString = "AND ( "

        '   Vermittlung
        If ProgramWorkflowCommercialAgency_DocumentContactEvaluation.Offering Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt = 1 ) OR "
        End If
        If ProgramWorkflowCommercialAgency_DocumentContactEvaluation.Order Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt = 2 ) OR "
        End If
        If ProgramWorkflowCommercialAgency_DocumentContactEvaluation.Delivery Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt = 3 ) OR "
        End If
        If ProgramWorkflowCommercialAgency_DocumentContactEvaluation.Bill Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt = 4 ) OR "
        End If
        If ProgramWorkflowCommercialAgency_DocumentContactEvaluation.Credit Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt = 5 ) OR "
        End If

        '   Fakturierung
        If ProgramWorkflowBilling_DocumentContactEvaluation.Offering Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 1 ) OR "
        End If
        If ProgramWorkflowBilling_DocumentContactEvaluation.Order Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 2 ) OR "
        End If
        If ProgramWorkflowBilling_DocumentContactEvaluation.Delivery Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 3 ) OR "
        End If
        If ProgramWorkflowBilling_DocumentContactEvaluation.Bill Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 4 ) OR "
        End If
        If ProgramWorkflowBilling_DocumentContactEvaluation.Credit Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 5 ) OR "
        End If
        If ProgramWorkflowBilling_DocumentContactEvaluation.Cash Then
            getLastContactSubSqlString += "( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 6 ) OR "
        End If

        'Leerer Filter
        If getLastContactSubSqlString.EndsWith("( ") Then
            getLastContactSubSqlString = ""

            'Letztes OR entfernen
        ElseIf getLastContactSubSqlString.EndsWith("OR ") Then
            ' Length minus three drops the trailing "OR " before the group is closed. Example:
            ' with only the first object's Offering set, "AND ( ( Bel.Bel_GrundBelegArt = 2 AND
            ' Bel_BelegArt = 1 ) OR " becomes "AND ( ( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt
            ' = 1 )  )".
            getLastContactSubSqlString = Left(getLastContactSubSqlString, getLastContactSubSqlString.Length - 3) & " )"
        End If

    End Function

    ''' <summary>
    ''' Every "-1" already in the text at each Replace("-1", 0) becomes "0". The last one runs
    ''' after all placeholders but Matchcode are filled, so any other "-1" in the message turns
    ''' into "0", including one inside the template.
    ''' </summary>
    Public Function getDeleteMessageForRecordAssociated(Matchcode As String, tmpStructDataRecords As clsDataRecords) As String

        ' Fills the localized template in a single chain. #return# becomes a line break, and each
        ' #...Ds# placeholder receives the matching count from tmpStructDataRecords, converted to
        ' text. A placeholder missing from the template is simply not found by Replace and leaves
        ' the text unchanged.
        Return MeLanguage.Message_CheckDeleteForRecordAssociatedWith.
            Replace("#return#", vbCrLf).
            Replace("#KonstProgrammDs#", tmpStructDataRecords.WorkflowProgramRecords).
            Replace("#KonstShopDs#", tmpStructDataRecords.WorkflowShopRecords).
            Replace("#KonstUserDs#", tmpStructDataRecords.WorkflowUserRecords).
            Replace("#KonstComputerDs#", tmpStructDataRecords.WorkflowComputerRecords).
            Replace("#CtiGruppeDs#", tmpStructDataRecords.AcdGroupRecords).
            Replace("#KundeDs#", tmpStructDataRecords.CustomerRecords).
            Replace("#KundeLieferantInfoDs#", tmpStructDataRecords.CustomerDistributorInfoRecords).
            Replace("#KundeVertreterInfoDs#", tmpStructDataRecords.CustomerAgentInfoRecords).
            Replace("#KundeVerbandInfoDs#", tmpStructDataRecords.CustomerAssociationInfoRecords).
            Replace("#LieferantDs#", tmpStructDataRecords.DistributorRecords).
            Replace("#VertreterDs#", tmpStructDataRecords.AgentRecords).
            Replace("#VerbandDs#", tmpStructDataRecords.AssociationRecords).
            Replace("#MitarbeiterDs#", tmpStructDataRecords.UserRecords).
            Replace("#HerstellerDs#", tmpStructDataRecords.ProducerRecords).
            Replace("#ObjektDs#", tmpStructDataRecords.ObjectRecords).
            Replace("#ArtikelDs#", tmpStructDataRecords.ArticleRecords).
            Replace("#EreignisDs#", tmpStructDataRecords.EventRecords).
            Replace("#WiedervorlageDs#", tmpStructDataRecords.ReminderRecords).
            Replace("-1", 0).
            Replace("#BelegFktDs#", tmpStructDataRecords.DocumentBillingRecords).
            Replace("-1", 0).
            Replace("#BestellHVDs#", tmpStructDataRecords.DocumentCommercialAgencyRecords).
            Replace("-1", 0).
            Replace("#BelegBstDs#", tmpStructDataRecords.DocumentBookingRecords).
            Replace("-1", 0).
            Replace("#Matchcode#", Matchcode)
    End Function

    ''' <summary>
    ''' Returns a one-entry filter of the form "label|extension", where the extension carries no dot
    ''' or wildcard, unlike the Windows filter string built further down.
    ''' </summary>
    Public Function getPdfFilter() As String()

        Dim returnValue(0) As String

        returnValue(0) = MeLanguage.InfoMessageFilterPdfFiles & "|pdf"

        Return returnValue

    End Function

    ''' <summary>
    ''' Returns eleven "label|extensions" entries. Index 0 combines all nine image extensions
    ''' separated by semicolons, indexes 1 to 9 each hold one extension, and index 10 uses "*" for
    ''' any file. As in getPdfFilter, the extensions carry no dot or wildcard.
    ''' </summary>
    Public Function getImageFilter() As String()

        Dim returnValue(10) As String

        returnValue(0) = MeLanguage.InfoMessageFilterAllImageFiles & "|bmp;emf;gif;ico;jpg;jpeg;png;tif;wmf"
        returnValue(1) = MeLanguage.InfoMessageFilterBmpFiles & "|bmp"
        returnValue(2) = MeLanguage.InfoMessageFilterEmfFiles & "|emf"
        returnValue(3) = MeLanguage.InfoMessageFilterGifFiles & "|gif"
        returnValue(4) = MeLanguage.InfoMessageFilterIconFiles & "|ico"
        returnValue(5) = MeLanguage.InfoMessageFilterJpgFiles & "|jpg"
        returnValue(6) = MeLanguage.InfoMessageFilterJpegFiles & "|jpeg"
        returnValue(7) = MeLanguage.InfoMessageFilterPngFiles & "|png"
        returnValue(8) = MeLanguage.InfoMessageFilterTifFiles & "|tif"
        returnValue(9) = MeLanguage.InfoMessageFilterWmfFiles & "|wmf"
        returnValue(10) = MeLanguage.InfoMessageFilterAllFiles & "|*"

        Return returnValue

    End Function

    ''' <summary>
    ''' Offers the same choices as getImageFilter, but as one string of alternating label and
    ''' pattern parts joined by "|" with "*.ext" patterns, the layout the Windows file dialog Filter
    ''' property expects. The first pair, covering all image types, is the one the dialog selects by
    ''' default.
    ''' </summary>
    Public Function getWindowsImageFilter() As String

        Dim returnValue As String

        returnValue = MeLanguage.InfoMessageFilterAllImageFiles & "|*.bmp;*.emf;*.gif;*.ico;*.jpg;*.jpeg;*.png;*.tif;*.wmf"
        ' Each later pair is prefixed with "|" so labels and patterns keep alternating; a missing
        ' separator would shift every following pair.
        returnValue &= "|" & MeLanguage.InfoMessageFilterBmpFiles & "|*.bmp"
        returnValue &= "|" & MeLanguage.InfoMessageFilterEmfFiles & "|*.emf"
        returnValue &= "|" & MeLanguage.InfoMessageFilterGifFiles & "|*.gif"
        returnValue &= "|" & MeLanguage.InfoMessageFilterIconFiles & "|*.ico"
        returnValue &= "|" & MeLanguage.InfoMessageFilterJpgFiles & "|*.jpg"
        returnValue &= "|" & MeLanguage.InfoMessageFilterJpegFiles & "|*.jpeg"
        returnValue &= "|" & MeLanguage.InfoMessageFilterPngFiles & "|*.png"
        returnValue &= "|" & MeLanguage.InfoMessageFilterTifFiles & "|*.tif"
        returnValue &= "|" & MeLanguage.InfoMessageFilterWmfFiles & "|*.wmf"
        returnValue &= "|" & MeLanguage.InfoMessageFilterAllFiles & "|*.*"

        Return returnValue

    End Function

    ''' <summary>
    ''' Reads a report file into a new clsReport. The first four brace-enclosed values hold group,
    ''' name, description and a template flag. The report volume is the rest of the file from a list
    ''' or label marker on. Old selects Encoding.Default for the read; otherwise the file is read as
    ''' UTF-16 through Encoding.Unicode.
    ''' </summary>
    Public Function ReportImportFile(tmpReportFile As String, Old As Boolean) As clsReport

        Dim ReportGroup As String
        ReportImportFile = New clsReport

        ' The whole file is read into memory and the reader closed before any parsing, so the file
        ' is not held open while the text is split.
        Dim tmpStreamReader As New IO.StreamReader(tmpReportFile, If(Old, System.Text.Encoding.Default, System.Text.Encoding.Unicode))
        Dim FileText As String = tmpStreamReader.ReadToEnd
        tmpStreamReader.Close()
        tmpStreamReader.Dispose()
        tmpStreamReader = Nothing

        ReportImportFile.IdKey = -1

        ' Splitting on "{" leaves empty text before the first brace, so parts 1 to 4 are the first
        ' four values, each cut at its "}". Example: text starting "{G}{N}{D}{yes}" gives group
        ' "G", name "N", description "D" and flag "yes". A file with fewer than four "{" makes an
        ' index exceed the array and throws.
        ReportGroup = FileText.Split(CChar("{"))(1).Split(CChar("}"))(0)        '   ---------------------------Report group
        ReportImportFile.ReportName = FileText.Split(CChar("{"))(2).Split(CChar("}"))(0)        '   ---------------------------Report name
        ReportImportFile.ReportDescription = FileText.Split(CChar("{"))(3).Split(CChar("}"))(0)
        Dim tmpTemplate As String = FileText.Split(CChar("{"))(4).Split(CChar("}"))(0)

        ' The volume is everything from the marker to the end of the file, marker included. A list
        ' marker wins when both exist, and with neither the volume is not assigned.
        If FileText.Contains("[List description]") Then        '   ---------------------------Report volume
            ReportImportFile.clsReportVolume.Volume = FileText.Substring(FileText.IndexOf("[List description]"))
        ElseIf FileText.Contains("[Label description]") Then
            ReportImportFile.clsReportVolume.Volume = FileText.Substring(FileText.IndexOf("[Label description]"))
        End If

        ReportImportFile.MainDisplayKey = getMainDisplayKeyFromReportGroupString(ReportGroup)

        ' Only the exact lowercase text "yes" marks a template; any other value, "Yes" included,
        ' gives False.
        If tmpTemplate = "yes" Then
            ReportImportFile.Template = True
        Else
            ReportImportFile.Template = False
        End If

    End Function

    ''' <summary>
    ''' Color.FromArgb with three values yields an opaque color. Examples: "#FF8000" gives red 255,
    ''' green 128, blue 0. The stored integer "32768" (hex 8000) gives red 0, green 128, blue 0,
    ''' because its lowest byte is read as red. Text that is not a valid number makes Convert throw.
    ''' </summary>
    Public Function ConvertToColor(clrs As String) As Color
        'If string value is in html color format, e.g. red is #FF0000
        'then convert it to VB.NET color value.  Otherwise assume its
        'in BGR int format and convert to RGB for Color.FromARGB
        'Default if string is empty is black
        Dim red As Integer, green As Integer, blue As Integer

        If clrs.StartsWith("#") Then
            'Parse in html color format
            Dim clr As Integer = Convert.ToInt32(clrs.Substring(1), 16)
            ' The masks keep only the lowest 24 bits, so a leading alpha byte in an eight-digit
            ' hex value is ignored.
            red = (clr >> 16) And 255
            green = (clr >> 8) And 255
            blue = clr And 255
        Else
            'Parse color which is saved as BGR int format
            If clrs.Trim <> "" Then
                Dim clr As Integer = Convert.ToInt32(clrs)
                red = clr And 255
                green = (clr >> 8) And 255
                blue = (clr >> 16) And 255
            End If
        End If

        ConvertToColor = Color.FromArgb(red, green, blue)
    End Function

    ''' <summary>
    ''' Returns a delete-info marked as Kill whose date and user fields hold localized texts rather
    ''' than a real date or user.
    ''' </summary>
    Public Function getDeleteInfoStructureKilled() As clsDeleteInfo
        getDeleteInfoStructureKilled = New clsDeleteInfo
        getDeleteInfoStructureKilled.DelInfo = enumDelInfo.Kill
        getDeleteInfoStructureKilled.DelDate = MeLanguage.MessageUnknownDeleteDate
        getDeleteInfoStructureKilled.DelUserMatchcode = MeLanguage.MessageUnknownDeleteUser
    End Function

    ''' <summary>
    ''' This getter and the three after it each return one fixed localized description, for a killed
    ''' object, project, distributor or agent.
    ''' </summary>
    Public Function getObjectDeleteKilledDescription() As String

        Return MeLanguage.des_Object_Killed
    End Function

    Public Function getProjectDeleteKilledDescription() As String

        Return MeLanguage.des_Project_Killed
    End Function

    Public Function getDistributorDeleteKilledDescription() As String

        Return MeLanguage.des_Distributor_Killed
    End Function

    Public Function getAgentDeleteKilledDescription() As String

        Return MeLanguage.des_Agent_Killed
    End Function

    ''' <summary>
    ''' Decodes bytes into an Image, or returns Nothing for a Nothing or empty array. Undecodable
    ''' data is not caught here, so the exception from Image.FromStream reaches the caller.
    ''' </summary>
    Public Function ByteArrayToImage(Puffer() As Byte) As Image
        ByteArrayToImage = Nothing
        If Not Puffer Is Nothing Then
            If Puffer.Length > 0 Then
                Dim ms As New IO.MemoryStream(Puffer, 0, Puffer.Length)
                ' The clone is what gets returned, because tmpImage is disposed when the Using
                ' block ends.
                Using tmpImage As Image = Image.FromStream(ms)
                    ByteArrayToImage = tmpImage.Clone
                End Using
                ms = Nothing
            End If
        End If
    End Function

    ''' <summary>
    ''' Decodes bytes into a Bitmap and returns Nothing for a Nothing array, an empty array or bytes
    ''' that cannot be decoded, so a single null check covers every failure.
    ''' </summary>
    Public Function ByteArrayToBitmap(Puffer() As Byte) As Bitmap
        If Not Puffer Is Nothing Then
            If Puffer.Length > 0 Then
                Try
                    ' The stream is opened read-only over the whole array and left open, since a
                    ' Bitmap built from a stream may read from it again later.
                    Dim tmpMemoryStream As New IO.MemoryStream(Puffer, 0, Puffer.Length, False)
                    ByteArrayToBitmap = New Bitmap(tmpMemoryStream)
                    tmpMemoryStream = Nothing
                Catch ex As Exception
                    ByteArrayToBitmap = Nothing
                End Try
            Else
                ByteArrayToBitmap = Nothing
            End If
        Else
            ByteArrayToBitmap = Nothing
        End If
    End Function

    ''' <summary>
    ''' Never returns Nothing. A Nothing array, an empty one or bytes that fail to decode all yield
    ''' a 16 by 16 placeholder bitmap, so callers can use the result directly.
    ''' </summary>
    Public Function ByteArrayToBitmapNotNothing(Puffer() As Byte) As Bitmap
        If Puffer Is Nothing Then
            ByteArrayToBitmapNotNothing = New Bitmap(16, 16)
            ByteArrayToBitmapNotNothing.SetPixel(0, 0, Color.Transparent)
        Else
            Try
                Dim tmpMemoryStream As New IO.MemoryStream(Puffer, 0, Puffer.Length, False)
                ByteArrayToBitmapNotNothing = New Bitmap(tmpMemoryStream)
                tmpMemoryStream = Nothing
            Catch ex As Exception
                ByteArrayToBitmapNotNothing = New Bitmap(16, 16)
                ByteArrayToBitmapNotNothing.SetPixel(0, 0, Color.Transparent)
            End Try
        End If
    End Function

    ''' <summary>
    ''' Overload for an untyped value. value.ToArray is resolved late-bound, so any object whose
    ''' ToArray returns bytes works. A value without such a member, or bytes that cannot be decoded,
    ''' lands in the Catch and gives the same 16 by 16 placeholder.
    ''' </summary>
    Public Function ByteArrayToBitmapNotNothing(value As Object) As Bitmap
        If value Is Nothing Then
            ByteArrayToBitmapNotNothing = New Bitmap(16, 16)
            ByteArrayToBitmapNotNothing.SetPixel(0, 0, Color.Transparent)
        Else
            Try
                Dim bArrayImage As Byte() = value.ToArray
                Dim tmpMemoryStream As New IO.MemoryStream(bArrayImage, 0, bArrayImage.Length, False)
                ByteArrayToBitmapNotNothing = New Bitmap(tmpMemoryStream)
                tmpMemoryStream = Nothing
            Catch ex As Exception
                ByteArrayToBitmapNotNothing = New Bitmap(16, 16)
                ByteArrayToBitmapNotNothing.SetPixel(0, 0, Color.Transparent)
            End Try
        End If
    End Function

    ''' <summary>
    ''' Fills the three due dates of the payment practice in place. A set value date overrides
    ''' everything and becomes all three dates. Otherwise each date is the document date plus its
    ''' own discount period plus ValutaDays. Example: a document date on the 1st,
    ''' CashDiscountPeriod1 = 10 and ValutaDays = 5 put DueDate1 on the 16th.
    ''' </summary>
    Public Sub getDueDate(DocumentDate As clsCSDate, ByRef DocumentPaymentPractice As clsDocumentPaymentPractice)

        If DocumentPaymentPractice.clsPaymentPractice.clsCSDate_ValutaDate.IsDateValue Then
            DocumentPaymentPractice.clsPaymentPractice.clsCSDate_DueDate1 = DocumentPaymentPractice.clsPaymentPractice.clsCSDate_ValutaDate
            DocumentPaymentPractice.clsPaymentPractice.clsCSDate_DueDate2 = DocumentPaymentPractice.clsPaymentPractice.clsCSDate_ValutaDate
            DocumentPaymentPractice.clsPaymentPractice.clsCSDate_DueDateComplete = DocumentPaymentPractice.clsPaymentPractice.clsCSDate_ValutaDate
        Else
            DocumentPaymentPractice.clsPaymentPractice.clsCSDate_DueDate1 = New clsCSDate(Convert.ToDateTime(DocumentDate.DbValue).AddDays(DocumentPaymentPractice.clsPaymentPractice.CashDiscountPeriod1 + DocumentPaymentPractice.clsPaymentPractice.ValutaDays))
            DocumentPaymentPractice.clsPaymentPractice.clsCSDate_DueDate2 = New clsCSDate(Convert.ToDateTime(DocumentDate.DbValue).AddDays(DocumentPaymentPractice.clsPaymentPractice.CashDiscountPeriod2 + DocumentPaymentPractice.clsPaymentPractice.ValutaDays))
            DocumentPaymentPractice.clsPaymentPractice.clsCSDate_DueDateComplete = New clsCSDate(Convert.ToDateTime(DocumentDate.DbValue).AddDays(DocumentPaymentPractice.clsPaymentPractice.CashDiscountPeriodComplete + DocumentPaymentPractice.clsPaymentPractice.ValutaDays))
        End If

    End Sub

    ''' <summary>
    ''' Scales an image so its longer side is at most tmpMaxSize pixels, keeping the aspect ratio,
    ''' and returns it encoded in tmpFormat. Smaller images keep their size and are only re-encoded.
    ''' A Nothing image or a tmpMaxSize of zero or less returns Nothing. The caller's image is
    ''' copied first, and this method does not dispose it.
    ''' </summary>
    Public Function setImageToMaxSize(ByRef tmpImageOriginal As Image, tmpMaxSize As Long, ByRef tmpFormat As System.Drawing.Imaging.ImageFormat) As Byte()
        If Not tmpImageOriginal Is Nothing And tmpMaxSize > 0 Then
            Dim tmpByte() As Byte
            Dim tmpBitmap_Original As Bitmap = New Bitmap(tmpImageOriginal)
            Dim tmpBitmap_Shrink As Bitmap
            Dim ratio As Double
            If tmpBitmap_Original.Width > tmpMaxSize Or tmpBitmap_Original.Height > tmpMaxSize Then
                ' The longer side is set to tmpMaxSize and the shorter one is scaled by the side
                ' ratio, which CInt rounds to the nearest integer. Example: 800 by 600 with a
                ' maximum of 200 gives ratio 0.75 and a 200 by 150 result. 300 by 600 gives ratio
                ' 0.5 and 100 by 200. A square takes the second branch with ratio 1.
                If tmpBitmap_Original.Width > tmpBitmap_Original.Height Then
                    ratio = CDbl(tmpBitmap_Original.Height) / CDbl(tmpBitmap_Original.Width)
                    tmpBitmap_Shrink = New Bitmap(tmpBitmap_Original, CInt(tmpMaxSize), CInt(tmpMaxSize * ratio))
                Else
                    ratio = CDbl(tmpBitmap_Original.Width) / CDbl(tmpBitmap_Original.Height)
                    tmpBitmap_Shrink = New Bitmap(tmpBitmap_Original, CInt(tmpMaxSize * ratio), CInt(tmpMaxSize))
                End If
            Else
                tmpBitmap_Shrink = New Bitmap(tmpBitmap_Original)
            End If
            ' The source copy is no longer needed once the resized bitmap exists, so it is
            ' released before encoding.
            tmpBitmap_Original.Dispose()
            tmpBitmap_Original = Nothing
            Dim tmpSaveStream As New System.IO.MemoryStream
            tmpBitmap_Shrink.Save(tmpSaveStream, tmpFormat)
            ' ToArray returns only the saved data.
            tmpByte = tmpSaveStream.ToArray
            tmpSaveStream.Close()
            tmpSaveStream.Dispose()
            tmpSaveStream = Nothing
            tmpBitmap_Shrink.Dispose()
            tmpBitmap_Shrink = Nothing
            Return tmpByte
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Byte-array overload of the resize. The bytes are decoded first, and data that cannot be
    ''' decoded returns Nothing instead of throwing. Sizing, rounding and output format then match
    ''' the Image overload.
    ''' </summary>
    Public Function setImageToMaxSize(ByRef tmpImageOriginal() As Byte, tmpMaxSize As Long, ByRef tmpFormat As System.Drawing.Imaging.ImageFormat) As Byte()
        If Not tmpImageOriginal Is Nothing And tmpMaxSize > 0 Then
            Dim tmpByte() As Byte

            Dim tmpBitmap_Original As Bitmap = Nothing
            Dim tmpBitmap_Shrink As Bitmap = Nothing
            Dim tmpMemoryStream As IO.MemoryStream = Nothing
            Try
                ' The input stream stays open until the resized copy has been made, since the
                ' decoded bitmap may still read from it. It is closed only after the original
                ' bitmap is disposed.
                tmpMemoryStream = New IO.MemoryStream(tmpImageOriginal, 0, tmpImageOriginal.Length, False)
                tmpBitmap_Original = New Bitmap(tmpMemoryStream)
            Catch ex As Exception
                tmpBitmap_Original = Nothing
            End Try

            If Not tmpBitmap_Original Is Nothing Then
                Dim ratio As Double
                If tmpBitmap_Original.Width > tmpMaxSize Or tmpBitmap_Original.Height > tmpMaxSize Then
                    If tmpBitmap_Original.Width > tmpBitmap_Original.Height Then
                        ratio = CDbl(tmpBitmap_Original.Height) / CDbl(tmpBitmap_Original.Width)
                        tmpBitmap_Shrink = New Bitmap(tmpBitmap_Original, CInt(tmpMaxSize), CInt(tmpMaxSize * ratio))
                    Else
                        ratio = CDbl(tmpBitmap_Original.Width) / CDbl(tmpBitmap_Original.Height)
                        tmpBitmap_Shrink = New Bitmap(tmpBitmap_Original, CInt(tmpMaxSize * ratio), CInt(tmpMaxSize))
                    End If
                Else
                    tmpBitmap_Shrink = New Bitmap(tmpBitmap_Original)
                End If
                tmpBitmap_Original.Dispose()
                tmpBitmap_Original = Nothing
                tmpMemoryStream.Close()
                tmpMemoryStream.Dispose()
                tmpMemoryStream = Nothing
                Dim tmpSaveStream As New System.IO.MemoryStream
                tmpBitmap_Shrink.Save(tmpSaveStream, tmpFormat)
                tmpByte = tmpSaveStream.ToArray
                tmpSaveStream.Close()
                tmpSaveStream.Dispose()
                tmpSaveStream = Nothing
                tmpBitmap_Shrink.Dispose()
                tmpBitmap_Shrink = Nothing
                Return tmpByte
            Else
                Return Nothing
            End If

        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the next contact date on a schedule that repeats every valueFrequency days from
    ''' valueDate. For a past valueDate the result is the first schedule day from today on;
    ''' otherwise it is valueDate plus one interval. An unset date or a zero frequency gives a
    ''' clsCSDate built without a value.
    ''' </summary>
    Public Function getNextContact(valueDate As clsCSDate, valueFrequency As Long) As clsCSDate
        If valueDate.IsDateValue And valueFrequency <> 0 Then

            ' DateDiff counts calendar day boundaries between valueDate and now, so the time of
            ' day does not change the count.
            Dim tmpDiff As Long = DateDiff(DateInterval.Day, valueDate.DateTimeValue.Value, Now)

            If tmpDiff > 0 Then
                ' The remainder tells how far today lies past the last schedule day. Example:
                ' valueDate ten days ago with frequency 7 gives rest 3 and adds 4, landing
                ' fourteen days after valueDate. Exactly fourteen days ago gives rest 0, so today
                ' itself is returned. The result keeps the current time of day.
                Dim tmpRest As Long = tmpDiff Mod valueFrequency
                Dim tmpAdd As Long = If(tmpRest > 0, valueFrequency - tmpRest, 0)
                Return New clsCSDate(Now.AddDays(tmpAdd))
            Else
                ' A valueDate of today or later is not aligned to today. valueDate plus one
                ' interval is returned, so a date three days ahead with frequency 7 gives ten days
                ' ahead.
                Return New clsCSDate(valueDate.DateTimeValue.Value.AddDays(valueFrequency))
            End If
        Else
            Return New clsCSDate
        End If
    End Function

    ''' <summary>
    ''' Nullable-date overload; it only forwards to CsFunction.getNextContact, which does the
    ''' calculation.
    ''' </summary>
    Public Function getNextContact(valueDate As Date?, valueFrequency As Long) As Date?
        Return CsFunction.getNextContact(valueDate, valueFrequency)
    End Function

    ''' <summary>
    ''' Sends a status mail of the chosen kind through AutoMailSmtpHost and AutoMailSmtpPort. Each
    ''' kind sets its own sender account, fixed recipients and a subject containing the licence
    ''' number, and attaches SystemInfo as a text file. Report and Word also attach Attachment,
    ''' named by Body. The optional screenshot is added as PNG for every kind. An unknown kind
    ''' returns False before anything is sent.
    ''' </summary>
    Public Function SendAutoMail(SendAutoMailCharacter As enumSendAutoMailCharacter, SystemInfo As String, Body As String, Optional ScreenShot As Bitmap = Nothing, Optional Attachment As Byte() = Nothing) As Boolean
        ' SystemInfo is encoded with Encoding.Default, and these bytes become the plain-text
        ' attachment in every valid case.
        Dim _SystemReportByte() As Byte = System.Text.Encoding.Default.GetBytes(SystemInfo)
        Dim _SystemReportMemoryStream As New IO.MemoryStream(_SystemReportByte)
        Dim _clsSmtpMessage As New JalraTor.Classes.CSMail.Classes.clsSmtpMessage
        Dim _clsSmtpServer As New JalraTor.Classes.CSMail.Classes.clsSmtpServer(AutoMailSmtpHost, AutoMailSmtpPort)
        ' The Error kind goes to two recipients with a report file name; Report and Word go to one
        ' support address with an info file name.
        Select Case SendAutoMailCharacter
            Case enumSendAutoMailCharacter.Error
                _clsSmtpServer.FromAddress = New JalraTor.Classes.CSMail.Classes.clsSmtpMailAddress("error@mailer.example", "OfficePortale.net - Fehlermeldung")
                _clsSmtpServer.UserName = "error@mailer.example"
                _clsSmtpServer.UserPassword = "<SMTP_PASSWORD_ERROR>"
                _clsSmtpMessage.ToAddresses.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAddress("developer1@mailer.example"))
                _clsSmtpMessage.ToAddresses.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAddress("developer2@mailer.example"))
                _clsSmtpMessage.Subject = "Fehlermeldung CS Office-Portale.net von Lizenz-Nummer: " & clsLicenceData.LicenceNumber
                _clsSmtpMessage.Attachment.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAttachmentByte With {
                    .FileBytes = _SystemReportByte,
                    .DisplayName = "Fehlerbericht.txt",
                    .MineType = "text/plain"
                })
            Case enumSendAutoMailCharacter.Report
                _clsSmtpServer.FromAddress = New JalraTor.Classes.CSMail.Classes.clsSmtpMailAddress("report@mailer.example", "OfficePortale.net - Report")
                _clsSmtpServer.UserName = "report@mailer.example"
                _clsSmtpServer.UserPassword = "<SMTP_PASSWORD_REPORT>"
                _clsSmtpMessage.ToAddresses.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAddress("support@mailer.example"))
                _clsSmtpMessage.Subject = "Report von Lizenz-Nummer: " & clsLicenceData.LicenceNumber
                _clsSmtpMessage.Attachment.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAttachmentByte With {
                    .FileBytes = _SystemReportByte,
                    .DisplayName = "Info.txt",
                    .MineType = "text/plain"
                })
                If Not Attachment Is Nothing Then
                    ' Body serves both as this attachment's display name and as the mail text, and
                    ' no MIME type is set for this attachment here.
                    _clsSmtpMessage.Attachment.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAttachmentByte With {
                        .FileBytes = Attachment,
                        .DisplayName = Body
                    })
                End If
            Case enumSendAutoMailCharacter.Word
                _clsSmtpServer.FromAddress = New JalraTor.Classes.CSMail.Classes.clsSmtpMailAddress("word@mailer.example", "OfficePortale.net - Word")
                _clsSmtpServer.UserName = "word@mailer.example"
                _clsSmtpServer.UserPassword = "<SMTP_PASSWORD_WORD>"
                _clsSmtpMessage.ToAddresses.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAddress("support@mailer.example"))
                _clsSmtpMessage.Subject = "Word-Dokument von Lizenz-Nummer: " & clsLicenceData.LicenceNumber
                _clsSmtpMessage.Attachment.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAttachmentByte With {
                    .FileBytes = _SystemReportByte,
                    .DisplayName = "Info.txt",
                    .MineType = "text/plain"
                })
                If Not Attachment Is Nothing Then
                    _clsSmtpMessage.Attachment.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAttachmentByte With {
                        .FileBytes = Attachment,
                        .DisplayName = Body
                    })
                End If
            Case Else
                'Eingabe Fehlerhaft
                Return False
        End Select
        ' Body is set after the Select so every kind shares it. The screenshot passes through
        ' ImageToByte, which encodes PNG to match the declared type.
        _clsSmtpMessage.Body = Body
        If Not ScreenShot Is Nothing Then
            _clsSmtpMessage.Attachment.Add(New JalraTor.Classes.CSMail.Classes.clsSmtpMailAttachmentByte() With {
                                           .FileBytes = ImageToByte(ScreenShot),
                                           .DisplayName = "imgScreenshot.png",
                                           .MineType = "image/png"
                                           })
        End If

        Dim ex As Exception = Nothing
        ' ex receives any error from SendMail but is not read, so callers learn only the Boolean
        ' result.
        SendAutoMail = JalraTor.Classes.CSMail.mdlFunctions_Send.SendMail(_clsSmtpServer, _clsSmtpMessage, ex)
    End Function

    ''' <summary>
    ''' Encodes an image as PNG bytes, or returns Nothing for a Nothing image. A new Bitmap copy is
    ''' saved and then disposed, so the caller's image is neither changed nor disposed.
    ''' </summary>
    Public Function ImageToByte(pImage As Image, Optional imgFor As System.Drawing.Imaging.ImageFormat = Nothing) As Byte()
        If pImage Is Nothing Then
            Return Nothing
        Else
            Dim tmpByte() As Byte
            Dim tmpBitmap_Original As Bitmap = New Bitmap(pImage)
            Dim tmpSaveStream As New System.IO.MemoryStream
            tmpBitmap_Original.Save(tmpSaveStream, System.Drawing.Imaging.ImageFormat.Png)        '   19.05.2023
            tmpByte = tmpSaveStream.ToArray()
            tmpSaveStream.Close()
            tmpSaveStream.Dispose()
            tmpSaveStream = Nothing
            tmpBitmap_Original.Dispose()
            tmpBitmap_Original = Nothing
            Return tmpByte
        End If
    End Function

End Class
