' Gathers what is shown for one customer: identity, address parts, website, one contact person's
' details, phone and e-mail, and collections of agreements, past events, future tasks and contact
' persons. It also carries note text, the assigned user and state flags. Its only behaviour is
' GetCustomerAddress, which joins the separate address parts into one line.
Imports JalraTor.Shared.SharedStructure.CustomerIndividual.CSDorlazaContracts

Namespace CustomerIndividual.NormeRen
    Public Class clsCustomer

        Public Property IdKey As Long
        Public Property CustomerNumber As String
        Public Property CustomerName As String
        ''' <summary>
        ''' Example: street "Main St", house number "5", blank addon, post code "12345" and city
        ''' "Springfield" give "Main St 5 12345 Springfield". Blank or whitespace-only parts after
        ''' the street are skipped, so no double spaces appear.
        ''' </summary>
        Public Function GetCustomerAddress() As String
            Dim sb As New System.Text.StringBuilder
            ' The street is appended without a check. A missing street leaves a leading space
            ' before the next part, which the Trim below removes.
            sb.Append(CustomerAddress_Street)
            If Not String.IsNullOrWhiteSpace(CustomerAddress_HouseNr) Then
                sb.Append(" " & CustomerAddress_HouseNr)
            End If
            If Not String.IsNullOrWhiteSpace(CustomerAddress_HouseNrAddon) Then
                sb.Append(" " & CustomerAddress_HouseNrAddon)
            End If
            If Not String.IsNullOrWhiteSpace(CustomerAddress_PostCode) Then
                sb.Append(" " & CustomerAddress_PostCode)
            End If
            If Not String.IsNullOrWhiteSpace(CustomerAddress_City) Then
                sb.Append(" " & CustomerAddress_City)
            End If
            ' Trim drops that leading space and any whitespace at either end of the street, so a
            ' whitespace-only street followed by house number "5" yields "5".
            Return sb.ToString().Trim
        End Function
        Public Property CustomerAddress_IdKey As Long?
        ''' <summary>
        ''' Kept separately from the parts below, and this class never updates it from them. It may
        ''' therefore differ from GetCustomerAddress.
        ''' </summary>
        Public Property CustomerAddress As String
        Public Property CustomerAddress_Street As String
        Public Property CustomerAddress_HouseNr As String
        Public Property CustomerAddress_HouseNrAddon As String
        Public Property CustomerAddress_PostCode As String
        Public Property CustomerAddress_City As String
        ''' <summary>
        ''' Not used by GetCustomerAddress, so the district never appears in the composed address.
        ''' </summary>
        Public Property CustomerAddress_District As String
        Public Property CustomerWebSite_IdKey As Long? = Nothing
        Public Property CustomerWebSite As String
        Public Property CustomerContactPerson_Salute As String
        Public Property CustomerContactPerson As String
        Public Property CustomerContactPerson_PhoneNumber As String
        Public Property CustomerContactPerson_EMailAddress As String
        Public Property CustomerPhoneNumber As String
        Public Property CustomerEMailAddress As String
        ''' <summary>
        ''' These collections have no default and stay Nothing until assigned, so callers must check
        ''' before enumerating.
        ''' </summary>
        Public Property Agreements As IEnumerable(Of clsAgreement)
        Public Property LastEvents As IEnumerable(Of clsEvents)
        Public Property FutureEvents As IEnumerable(Of clsCurrentTask)
        Public Property ContactPersons As IEnumerable(Of clsContactPerson)
        Public Property DocumentMaxDunningState As CSStructure.enumDocumentBillStatus?
        Public Property CustomerNote_IdKey As Long?
        Public Property CustomerNote_Rtf As String
        Public Property UserState As CSStructure.enumBackofficeUserState?
        Public Property User_IdKey As Long?
        Public Property User_Name As String
        Public Property CurrentState As String
        Public Property IsLocked As Boolean?
        Public Property IsActive As Boolean?
        Public Property IsContactLocked As Boolean?
        Public Property Trade_Idkey As Long?
        Public Property Trade_Title As String
    End Class
End Namespace
