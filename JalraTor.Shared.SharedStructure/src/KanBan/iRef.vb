' Generic link from a main id to a ref id, typed by a structure-constrained TEnum.
Namespace KanBan
Public Interface iRef(Of TEnum As {Structure})

    Property Main_Idkey As Long
    Property Ref_IdKey As Long
    Property RefType As TEnum

End Interface
End Namespace
