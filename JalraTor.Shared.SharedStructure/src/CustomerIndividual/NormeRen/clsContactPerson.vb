' Holds one contact person of a customer as a plain data object: its own key and the owning
' customer's key, flags, name parts, salutation and function references (each a nullable key plus
' a match code), and phone, mobile and e-mail. Implements ICloneable so callers can get an
' independent copy to edit.
Namespace CustomerIndividual.NormeRen
    Public Class clsContactPerson
        Implements ICloneable
        ''' <summary>
        ''' Both key properties start at -1 rather than 0, so a new instance carries -1 until a real
        ''' key is assigned.
        ''' </summary>
        Public Property IdKey As Long = -1
        Public Property Customer_IdKey As Long = -1
        Public Property IsDefaultAddress As Boolean = False
        Public Property IsCrmContactPerson As Boolean = False
        Public Property Title As String = Nothing
        Public Property FirstName As String = Nothing
        Public Property LastName As String = Nothing
        Public Property Salutation_IdKey As Long? = Nothing
        Public Property Salutation_MatchCode As String = Nothing
        Public Property Function_IdKey As Long? = Nothing
        Public Property Function_MatchCode As String = Nothing
        Public Property PhoneNumber As String
        Public Property MobileNumber As String
        Public Property EMailAddress As String
        ''' <summary>
        ''' Copies each of the fourteen properties into a new instance. All are strings, value types
        ''' or nullables, so the copy shares no mutable state with the original. A property added to
        ''' the class must also be added here, or clones silently lose it. The result is typed
        ''' Object, so callers cast it back.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsContactPerson() With {
                .IdKey = Me.IdKey,
                .Customer_IdKey = Me.Customer_IdKey,
                .EMailAddress = Me.EMailAddress,
                .FirstName = Me.FirstName,
                .Function_IdKey = Me.Function_IdKey,
                .Function_MatchCode = Me.Function_MatchCode,
                .IsCrmContactPerson = Me.IsCrmContactPerson,
                .IsDefaultAddress = Me.IsDefaultAddress,
                .LastName = Me.LastName,
                .PhoneNumber = Me.PhoneNumber,
                .MobileNumber = Me.MobileNumber,
                .Salutation_IdKey = Me.Salutation_IdKey,
                .Salutation_MatchCode = Me.Salutation_MatchCode,
                .Title = Me.Title
            }

        End Function
    End Class
End Namespace
